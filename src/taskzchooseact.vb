Public Class taskzchooseact

    Private Sub taskzchooseact_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Tag is the double-clicked cell of the task list: a process name or a process ID.
        Label1.Text = "Process: " & Me.Tag
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If IsNumeric(Me.Tag) Then
                Process.GetProcessById(Me.Tag).Kill()
            Else
                For Each p As Process In Process.GetProcessesByName(Me.Tag)
                    p.Kill()
                Next
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox("Unable to end the process. " & ex.Message, MsgBoxStyle.Critical, "Task Manager")
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
