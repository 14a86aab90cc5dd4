Public Class FTS2

    Private Sub TrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar1.ValueChanged
        ' Shows the chosen opacity on this window as it is chosen.
        Me.Opacity = TrackBar1.Value / 100
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' f1ops.dll holds the opacity that Form1 and NetAdapters read back as a Double; fts.dll
        ' marks first time setup as done for FTS1.
        My.Computer.FileSystem.CreateDirectory("c:\cgui\inf")
        My.Computer.FileSystem.WriteAllText("c:\cgui\inf\f1ops.dll", (TrackBar1.Value / 100).ToString, False)
        My.Computer.FileSystem.WriteAllText("c:\cgui\inf\fts.dll", Form1.appver, False)
        Me.Close()
    End Sub

    Private Sub FTS2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The borderless full-screen FTS1 behind this dialog has no close button of its own. It is
        ' closed once this dialog's loop has ended, when it takes input again.
        FTS1.BeginInvoke(New MethodInvoker(AddressOf FTS1.Close))
    End Sub
End Class
