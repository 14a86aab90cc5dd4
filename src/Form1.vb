Public Class Form1
    Public appname As String = My.Application.Info.ProductName
    Public appver As String = My.Application.Info.Version.ToString
    Public appopacit As Double = 1.0

    Public Sub New()
        InitializeComponent()
        ' The opacity chosen in first time setup; the other windows read appopacit, so it is set
        ' before any of them can ask. Text that is not a number leaves 1.0.
        Try
            If My.Computer.FileSystem.FileExists("c:\cgui\inf\f1ops.dll") Then
                appopacit = My.Computer.FileSystem.ReadAllText("c:\cgui\inf\f1ops.dll")
            End If
        Catch ex As Exception

        End Try
        Me.Opacity = appopacit
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appname & " " & appver
        ' Started with a file, as its Open With program, CoreGUI asks what should open it.
        If My.Application.CommandLineArgs.Count > 0 Then
            Dim ow As New OpenWithCGUI
            ow.applicationpath = My.Application.CommandLineArgs(0)
            ow.ApplicationType = IO.Path.GetExtension(ow.applicationpath).TrimStart("."c)
            ow.Show()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The default instance, since CoreSettings writes its progress to SettingsStarter.setlog.
        SettingsStarter.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' PackageInst reads the package from its Tag; a name it doesn't know shows its error.
        Dim pi As New PackageInst
        pi.Tag = ComboBox1.Text
        pi.Show()
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Ends every window and thread, taskzlistv3's speed thread among them.
        End
    End Sub
End Class
