''' <summary>
''' First page of the setup wizard: it locks the window size, shows the remove button only when
''' running from C:\cgui\coregui.exe, and either opens Setupz2 or removes the startup entry. Removal
''' checks the machine-wide Run key before the per-user one, so when both hold an entry only the
''' machine-wide one is deleted.
''' </summary>
Public Class Setupz1

    Private Sub Setupz1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting both limits to the designer size stops the user from resizing the window.
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
        Me.Text = "Install Core-GUI"
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        'uninstall label
        If Application.ExecutablePath = "C:\cgui\coregui.exe" Then
            rembutton.Show()
        Else
            rembutton.Hide()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Setupz2.Show()
        ' Setupz2 also closes this form when it loads.
        Me.Close()
    End Sub

    Private Sub rembutton_Click(sender As Object, e As EventArgs) Handles rembutton.Click
        Dim uresult As Integer = MsgBox("Are you sure you want to remove CoreGUI?" & Environment.NewLine & "This won't remove CoreGUI's application, but will disable it from auto startup.", MsgBoxStyle.YesNo, "Uninstall CoreGUI?")
        If uresult = DialogResult.Yes Then
            ' GetValue returns the supplied default Nothing when the key or value is absent, so
            ' Nothing here means no machine-wide entry exists.
            If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "CoreGUI", Nothing) Is Nothing Then
                If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "CoreGUI", Nothing) Is Nothing Then
                    MsgBox("CoreGUI is not installed to startup automatically.")
                    Exit Sub
                Else
                    Try
                        Using runkey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                            runkey.DeleteValue(Application.ProductName)
                        End Using
                        MsgBox("Uninstallation successful. A reboot is required.")
                    Catch ex As Exception
                        ' Any exception from opening the key or deleting the value lands here with
                        ' the same message.
                        MsgBox("Failed to remove. Try running as admin or verify that CoreGUI is actually installed.", MsgBoxStyle.Critical, "Uninstall Core-GUI")
                    End Try
                End If
            Else
                Try
                    Using runkey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                        runkey.DeleteValue(Application.ProductName)
                    End Using
                    MsgBox("Uninstallation successful. A reboot is required.")
                Catch ex As Exception
                    MsgBox("Failed to remove. Try running as admin or verify that CoreGUI is actually installed.", MsgBoxStyle.Critical, "Uninstall Core-GUI")
                End Try
            End If
        Else
            Exit Sub
        End If

    End Sub
End Class
