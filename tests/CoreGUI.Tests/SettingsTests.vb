Imports System.Management

Public Class SettingsTests
    Inherits WindowTest

    <Fact>
    Sub DisplayTabShowsResolutionAdaptersAndOperatingSystem()
        My.MyProject.Forms.SettingsStarter.Show()
        Dim cs As CoreSettings = Opened(Of CoreSettings)()
        cs.TabControl1.SelectedTab = cs.TabPage2
        WaitFor(Function() cs.TextBox1.Text <> "")
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height, cs.curres.Text)
        Dim adapters = New ManagementObjectSearcher("SELECT * FROM Win32_VideoController").Get().Select(Function(a) Environment.NewLine & a("name"))
        Assert.Equal("Currently installed display adapters" & String.Concat(adapters), cs.disapt.Text)
        Dim os As String = New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem").Get()(0)("name")
        Assert.Equal(os.Substring(0, os.IndexOf("|")), cs.TextBox1.Text)
        Assert.True(cs.GroupBox5.Visible)
        Assert.False(cs.GroupBox6.Visible)
    End Sub

    <Fact>
    Sub DisplayTabOffersTheServerOptionsOnWindowsServer()
        Dim release As String = IO.Path.GetFullPath("os-release")
        IO.File.WriteAllText(release, "PRETTY_NAME=""Microsoft Windows Server 2019 Standard""")
        Environment.SetEnvironmentVariable("SYSTEMD_OS_RELEASE", release)
        Try
            Dim cs As New CoreSettings
            cs.Show()
            cs.TabControl1.SelectedTab = cs.TabPage2
            WaitFor(Function() cs.TextBox1.Text <> "")
            Assert.Equal("Microsoft Windows Server 2019 Standard", cs.TextBox1.Text)
            Assert.True(cs.GroupBox6.Visible)
            Assert.False(cs.GroupBox5.Visible)
        Finally
            Environment.SetEnvironmentVariable("SYSTEMD_OS_RELEASE", Nothing)
        End Try
    End Sub

    <Fact>
    Sub HomeButtonsSelectTheirPagesAndTheBannerReturnsHome()
        Dim s As New CSv2
        s.Show()
        For Each choice In {(s.Button1, s.coreguisettingspage), (s.Button2, s.networkandinternetpage), (s.Button3, s.displaypage),
                            (s.Button4, s.updpage), (s.Button5, s.diagpage), (s.Button6, s.advpage)}
            choice.Item1.PerformClick()
            Assert.Same(choice.Item2, s.TabControl1.SelectedTab)
            ClickOn(s.PictureBox1)
            Assert.Same(s.SettingsHomeScreen, s.TabControl1.SelectedTab)
        Next
    End Sub
End Class
