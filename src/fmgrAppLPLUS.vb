Public Class fmgrAppLPLUS

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If AppName.Text = "" Or AppPath.Text = "" Then
            MsgBox("Enter the application's name and the path of its program.", MsgBoxStyle.Critical)
        Else
            ' The same file the scan writes: named after the app, holding its program's path.
            My.Computer.FileSystem.WriteAllText("c:\cgui\cspp\" & AppName.Text & ".AppL", AppPath.Text, False)
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
