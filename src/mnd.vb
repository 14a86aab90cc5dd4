''' <summary>
''' Maps a network share to a free drive letter by running the "net use" command, then checks
''' whether the new drive can be reached. On load, the drive list is filled with the letters A to Z
''' whose root directory does not exist. Text typed into the list that is not one of those entries
''' is rejected. The map button disables the input group, starts net use with every argument quoted,
''' waits four seconds and then tests the drive root to report success or failure.
''' </summary>
Public Class mnd

    Private Sub mnd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit

        Dim alphabet = "a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z"

        Dim letters() As String = alphabet.Split(","c)
        System.Diagnostics.Debug.WriteLine("Detecting disks, A-Z...")
        For Each letter As String In letters
            ' A letter is offered only when its root cannot be reached, so drives that are already
            ' in use are left out.
            If My.Computer.FileSystem.DirectoryExists(letter + ":\") Then
                'nothing.
            Else
                SelectedDrive.Items.Add(letter + ":")
            End If
        Next letter
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GroupBox1.Enabled = False
        If SelectedPath.Text = "" Then
            MsgBox("No Drive Path")
        Else
            Try
                If SelectedUsername.Text = "" Then
                    Process.Start("net", "use " & QuoteArgument(SelectedDrive.Text) & " " & QuoteArgument(SelectedPath.Text))
                Else
                    Process.Start("net", "use " + QuoteArgument(SelectedDrive.Text) + " " + QuoteArgument(SelectedPath.Text) + " /USER:" + QuoteArgument(SelectedUsername.Text) + " " + QuoteArgument(SelectedPassword.Text))
                End If
                ' Nothing waits for the started process to finish, so this fixed pause is what
                ' gives net use time before the check below runs.
                Threading.Thread.Sleep(4000)
                If My.Computer.FileSystem.DirectoryExists(SelectedDrive.Text + "\") Then
                    MsgBox("Drive successfully mapped.", MsgBoxStyle.Information, Nothing)
                    Me.Close()
                Else
                    MsgBox("Failed to map drive.", MsgBoxStyle.Critical, Nothing)
                End If
            Catch ex As Exception

            End Try
        End If
        Try
            GroupBox1.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Shared Function QuoteArgument(value As String) As String
        If value Is Nothing Then value = ""
        ' Backslashes that come just before a quote are doubled and the quote is escaped, so that
        ' a\"b becomes a\\\"b.
        Dim escaped As String = System.Text.RegularExpressions.Regex.Replace(value, "(\\*)""", "$1$1\""")
        ' Trailing backslashes are doubled so that they cannot escape the closing quote; for
        ' example, C:\dir\ ends up as "C:\dir\\".
        escaped = System.Text.RegularExpressions.Regex.Replace(escaped, "(\\+)$", "$1$1")
        Return """" & escaped & """"
    End Function

    Private Sub SelectedDrive_TextChanged(sender As Object, e As EventArgs) Handles SelectedDrive.TextChanged
        'Checks if the text in SelectDrive group exists in the SelectDrive combobox's items, 
        'if not, displays a message and resets the combobox's field.
        If SelectedDrive.Items.Contains(SelectedDrive.Text) Then

        Else
            MsgBox("Invalid drive specification")
            SelectedDrive.Text = Nothing
        End If
    End Sub
End Class
