Public Class AppCrash

    Private Sub AppCrash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Callers that don't name the window themselves give its name as the Tag.
        If Me.Tag IsNot Nothing Then
            Label1.Text = Label1.Text.Replace("APPNAME", Me.Tag.ToString)
        End If
    End Sub
End Class
