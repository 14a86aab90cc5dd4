''' <summary>
''' Acts as a settings window where one TabControl serves as a page switcher. Load sets the window
''' size and opens the home tab, and each button or the picture box jumps directly to a single tab,
''' so the selected tab is the only state kept.
''' </summary>
Public Class CSv2

    Private Sub CSv2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = New Size(783, 550)
        ' The negative X places the tab control 6 pixels past the left client edge, and the Y
        ' leaves a 34 pixel strip above it.
        TabControl1.Location = New Point(-6, 34)
        Me.Text = "CSv2 (infdev CoreSettings App)"
        TabControl1.SelectedTab = SettingsHomeScreen
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Returns to the same home tab that load selects.
        TabControl1.SelectedTab = SettingsHomeScreen
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TabControl1.SelectedTab = coreguisettingspage
    End Sub

    ''' <summary>
    ''' Runs when the page's own surface is clicked, not when the tab is selected; nothing in this
    ''' class enables these buttons again.
    ''' </summary>
    Private Sub coreguisettingspage_Click(sender As Object, e As EventArgs) Handles coreguisettingspage.Click
        Button7.Enabled = False 'button disabled for core-gui updates disabled at install to prevent an unstable install of an update
        Button10.Enabled = False 'button disabled for install / uninstall to activate you need to build yourself :D
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TabControl1.SelectedTab = networkandinternetpage
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TabControl1.SelectedTab = displaypage
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TabControl1.SelectedTab = updpage
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TabControl1.SelectedTab = diagpage
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        TabControl1.SelectedTab = advpage
    End Sub
End Class
