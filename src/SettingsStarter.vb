Public Class SettingsStarter

    Private Sub SettingsStarter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CoreSettings writes its progress below this line.
        setlog.AppendText("[CoreSettings] Starting CoreSettings...")
        CoreSettings.Show()
    End Sub
End Class
