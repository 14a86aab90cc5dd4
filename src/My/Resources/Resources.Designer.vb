Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CoreGUI.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _40gcard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("40gcard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property backupicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backupicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property blackdocker() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blackdocker", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CGSYSPROC() As String
            Get
                Return ResourceManager.GetString("CGSYSPROC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cguiSettings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cguiSettings", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cguiSettings2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cguiSettings2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cguitranspa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cguitranspa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cmd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cmd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CobsWall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CobsWall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property controlpanelico() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("controlpanelico", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property coregui() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("coregui", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property coreguiicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("coreguiicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property csv2103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("csv2103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property csv2t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("csv2t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property csv2unlocked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("csv2unlocked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CurIs() As String
            Get
                Return ResourceManager.GetString("CurIs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deleteup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deleteup", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property devapphostgif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("devapphostgif", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dirq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dirq", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property DisconnectedNetworkConnection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DisconnectedNetworkConnection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dispadpt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dispadpt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property exit120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property exitico120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exitico120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fmgrv2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fmgrv2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gear24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gear24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GoodNetworkConnection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GoodNetworkConnection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gpuman() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gpuman", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Hv2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hv2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hyperVvm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hyperVvm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hyperVvm1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hyperVvm1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property inst01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inst01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LocalNetworkConnection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LocalNetworkConnection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property netman() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("netman", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property networkConnection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("networkConnection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property noentry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("noentry", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property noidea() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("noidea", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NoNetworkAdapter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoNetworkAdapter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property packmangr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("packmangr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property packmangrinst() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("packmangrinst", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pet300redone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pet300redone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property power() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("power", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property r730() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("r730", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property recAppsName() As String
            Get
                Return ResourceManager.GetString("recAppsName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property recAppsPath() As String
            Get
                Return ResourceManager.GetString("recAppsPath", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property redlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("redlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property settings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settings", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property setup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("setup", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property taskmgr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taskmgr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property warning() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("warning", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property wbglow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wbglow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property whitebar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whitebar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property x3850x5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("x3850x5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property x3850x5g2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("x3850x5g2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
