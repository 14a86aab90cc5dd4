' Runs the final install step: the form locks its own size and buttons, closes the earlier setup
' forms, and uses Timer1 as a short countdown before choosing a per-user or all-users install from
' its own Tag. Both install paths call copyfiles, which builds the folders under instdir, writes
' the info files through createversioninfos and copies the running executable to instfl. They then
' add a Run registry value pointing at that copy and record the install type in ist.cgui. The
' simmerdown timer delays the hand-off to setupz4, while any exception on the install path reopens
' Setupz1 instead.
Imports System.Management
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.IO
Imports Microsoft.Win32
Imports System.Security

Public Class setupz3
    Public instdir As String = "c:\cgui"
    ''' <summary>
    ''' Holds a fixed path rather than one built from instdir, so changing instdir alone moves the
    ''' folders and info files but not the executable copy or the Run value.
    ''' </summary>
    Dim instfl As String = "c:\cgui\coregui.exe"
    
    Private Sub setupz3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] Please wait while preparing to install...")
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] Updating sizing information...")
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] Complete.")
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] Update Setupz3...")
        Me.Text = "Install Core-GUI"
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] 1 of 3")
        Me.MinimizeBox = False
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] 2 of 3")
        Me.MaximizeBox = False
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] 3 of 3")
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] Closing other setup windows to stop issues....")
        ' Setupz2 and Setupz1 are the default form instances; Setupz1 is shown again if an install
        ' path fails.
        Setupz2.Close()
        Setupz1.Close()
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] Update accessibility options...")
        Me.ControlBox = False
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] Waiting for T1 installer.")
        Timer1.Start()
    End Sub
    Public Sub instJustMe()
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [JM] Copying installation files...")
        Try
            ' A failure to write the files lands in the Catch too.
            copyfiles()
            curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [JM] Updating registry entries...")
            curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [JM] Please wait...")
            ' Opening with writable True is needed for SetValue; if the key is missing OpenSubKey
            ' returns Nothing and the SetValue call throws, which the Catch reports as a failure.
            Using runkey As RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                runkey.SetValue(Application.ProductName, instfl)
            End Using
            ' Adds whatever is left to reach Maximum, so the bar ends full however far the timer
            ' and copyfiles moved it; for example Value 70 of 100 gets 30.
            ProgressBar1.Increment(ProgressBar1.Maximum - ProgressBar1.Value)
            curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [JM] Updating IST.")
            ' ist.cgui lives in the inst folder that createversioninfos makes; its content, JM
            ' here and LM in instEveryone, records which install type ran, replacing any earlier
            ' value.
            My.Computer.FileSystem.WriteAllText(instdir + "\inst\ist.cgui", "JM", False)
            ' simmerdown starts only after every step above succeeded; on an exception the form
            ' closes instead and setupz4 is never shown.
            simmerdown.Start()
        Catch ex As Exception
            MsgBox("Installation failed at IE:4.", MsgBoxStyle.Critical, "Install Core-GUI")
            Setupz1.Show()
            Me.Close()
        End Try
    End Sub

    Public Sub instEveryone()
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [LM] Copying installation files...")
        Try
            copyfiles()
            curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [LM] Updating Registry Entries...")
            curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [LM] Please wait...")
            ' Writing under LocalMachine normally needs administrator rights; without them opening
            ' the key for writing throws, and the Catch shows the same failure message as the
            ' per-user path.
            Using runkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                runkey.SetValue(Application.ProductName, instfl)
            End Using
            ProgressBar1.Increment(ProgressBar1.Maximum - ProgressBar1.Value)
            curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [LM] Updating IST...")
            My.Computer.FileSystem.WriteAllText(instdir + "\inst\ist.cgui", "LM", False)
            curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [LM] SD...")
            simmerdown.Start()
        Catch ex As Exception
            MsgBox("Installation failed at IE:4.", MsgBoxStyle.Critical, "Install Core-GUI")
            Setupz1.Show()
            Me.Close()
        End Try
    End Sub

    Public Sub createversioninfos()
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] Creating version informations...")

        ' The inst folder must exist before the three info files are written inside it; creating a
        ' folder that already exists does not fail.
        My.Computer.FileSystem.CreateDirectory(instdir + "\inst")
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] 1 of 4")
        ' id.cgui holds today's date and the time of day on two lines; each WriteAllText here
        ' passes False, so a rerun replaces earlier files.
        My.Computer.FileSystem.WriteAllText(instdir + "\inst\id.cgui", Date.Today + System.Environment.NewLine + TimeOfDay, False)
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] 2 of 4")
        My.Computer.FileSystem.WriteAllText(instdir + "\inst\vr.cgui", Form1.appver, False)
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] 3 of 4")
        My.Computer.FileSystem.WriteAllText(instdir + "\inst\pn.cgui", Form1.appname, False)
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] 4 of 4 ")
        My.Computer.FileSystem.WriteAllText(instdir + "\CGSYSPROC.gui", My.Resources.CGSYSPROC, False)

    End Sub
    Public Sub copyfiles()
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] Copying files now...")
        ' The branch decides only whether instdir itself is created; errors while making the
        ' events subfolders are ignored in both branches.
        If My.Computer.FileSystem.DirectoryExists(instdir) = True Then
            ' This call is outside the Try here, so its exceptions reach the caller, which shows
            ' the failure; in the Else branch they are swallowed.
            createversioninfos()
            'Folder exists, it will create things inside the existing folder.
            Try
                My.Computer.FileSystem.CreateDirectory(instdir + "\events")
                My.Computer.FileSystem.CreateDirectory(instdir + "\events\info")
                My.Computer.FileSystem.CreateDirectory(instdir + "\events\warn")
                My.Computer.FileSystem.CreateDirectory(instdir + "\events\error")
            Catch ex As Exception

            End Try
        Else
            'folder doesnt exist, create folers.
            Try
                My.Computer.FileSystem.CreateDirectory(instdir)
                My.Computer.FileSystem.CreateDirectory(instdir + "\events")
                My.Computer.FileSystem.CreateDirectory(instdir + "\events\info")
                My.Computer.FileSystem.CreateDirectory(instdir + "\events\warn")
                My.Computer.FileSystem.CreateDirectory(instdir + "\events\error")
                createversioninfos()
            Catch ex As Exception


            End Try
        End If
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] 50% complete...")
        ' The three steps of 10 in this method add 30 to the bar; Increment stops at Maximum, so
        ' the bar never goes past it.
        ProgressBar1.Increment(10)
        If My.Computer.FileSystem.FileExists(instfl) = True Then
            Try
                My.Computer.FileSystem.DeleteFile(instfl)
            Catch ex As Exception

            End Try
            
        Else

        End If
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] 80% complete.")
        ProgressBar1.Increment(10)
        Try
            ' Copies the running installer executable itself to instfl; a failure here is
            ' swallowed, so the caller still goes on to the registry step.
            My.Computer.FileSystem.CopyFile(Application.ExecutablePath, instfl, True)
        Catch ex As Exception

        End Try
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] 100% complete.")
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [CVI] Waiting for session host to perform the next action.")
        ProgressBar1.Increment(10)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(8)
        ' Tag serves as a tick counter: each tick that finds it other than 4 adds one, so starting
        ' from 0 the fifth tick stops the timer, by which point the bar has gained 5 times 8, or
        ' 40.
        If Timer1.Tag = 4 Then
            Timer1.Stop()
            curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [T1] Verifying installation type...")
            ' Me.Tag must be set to everyone or justme before the count runs out; any other value
            ' stops the timer without installing.
            If Me.Tag = "everyone" Then
                curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [T1] Waiting for LM...")
                'install for all user
                Call instEveryone()

            ElseIf Me.Tag = "justme" Then
                curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [T1] Waiting for JM...")
                'Only install for this user
                Call instJustMe()
            Else
                curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [T1] I don't recognise that installation type. Catch Exception.")
                MsgBox("Invalid installation type. Installation cannot continue.", MsgBoxStyle.Critical, "Install Core-GUI")
            End If
        Else
            Timer1.Tag += 1
        End If
        ' This line is outside the If, so it is appended on every tick, including after the
        ' install path has already run in the same tick.
        curinstprogress.AppendText(System.Environment.NewLine + "[CGUI] [SetupZ3] [T1] Still preparing...")
    End Sub

    Private Sub simmerdown_Tick(sender As Object, e As EventArgs) Handles simmerdown.Tick
        ' Counts ticks the same way as Timer1, giving a short pause after the install before
        ' setupz4 replaces this form.
        If simmerdown.Tag = 4 Then
            simmerdown.Stop()
            setupz4.Show()
            Me.Close()
        Else
            simmerdown.Tag += 1
        End If
    End Sub
End Class
