''' <summary>
''' Final setup window: locks its size and buttons on load, and Button1 shows the completion message
''' before closing.
''' </summary>
Public Class setupz4

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The form is hidden before the modal message appears.
        Me.Hide()
        MsgBox("Install Complete! Make sure to restart to verify the installation went smoothly.", MsgBoxStyle.Information, "Install Core-GUI")
        Me.Close()
    End Sub

    Private Sub setupz4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
        Me.Text = "Install Core-GUI"
        Me.MinimizeBox = False
        Me.MaximizeBox = False
    End Sub
End Class
