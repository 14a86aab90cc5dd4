Imports System.Management

''' <summary>CoreSettings' tabs, as SettingsStarter opens it.</summary>
Public Class CoreSettingsTests
    Inherits WindowTest

    ''' <summary>
    ''' SettingsStarter's Load shows CoreSettings' default instance, so opening it this way gives
    ''' the same window the app would show.
    ''' </summary>
    Private Shared Function OpenCoreSettings() As CoreSettings
        My.MyProject.Forms.SettingsStarter.Show()
        Return Opened(Of CoreSettings)()
    End Function

    <Fact>
    Sub DisplayTabShowsResolutionAdaptersAndOperatingSystem()
        Dim cs As CoreSettings = OpenCoreSettings()
        cs.TabControl1.SelectedTab = cs.TabPage2
        ' The tab's fields are read only once TextBox1 has text.
        WaitFor(Function() cs.TextBox1.Text <> "")
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height, cs.curres.Text)
        ' The expected text is built from the same WMI query: the heading, then each adapter's
        ' name on its own line. Each adapter is a card under /sys/class/drm.
        Dim adapters = New ManagementObjectSearcher("SELECT * FROM Win32_VideoController").Get().Select(Function(a) Environment.NewLine & a("name"))
        Assert.Equal("Currently installed display adapters" & String.Concat(adapters), cs.disapt.Text)
        ' Win32_OperatingSystem's Name is os-release's PRETTY_NAME, then "|/|", then the device
        ' mounted at /. The text box must show only the part before the first "|".
        Dim os As String = New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem").Get()(0)("name")
        Assert.Equal(os.Substring(0, os.IndexOf("|")), cs.TextBox1.Text)
        ' On a system that is not a server, GroupBox5 shows and GroupBox6 stays hidden. The next
        ' test checks the reverse.
        Assert.True(cs.GroupBox5.Visible)
        Assert.False(cs.GroupBox6.Visible)
    End Sub

    <Fact>
    Sub DisplayTabOffersTheServerOptionsOnWindowsServer()
        ' SYSTEMD_OS_RELEASE makes the WMI query read this file instead of /etc/os-release. Its
        ' quotes are trimmed, so the name comes back without them.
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
            ' The variable is cleared in Finally, so later tests read the real os-release even
            ' when an assertion fails.
            Environment.SetEnvironmentVariable("SYSTEMD_OS_RELEASE", Nothing)
        End Try
    End Sub

    <Fact>
    Sub ToolButtonsOpenTheirWindows()
        Dim cs As CoreSettings = OpenCoreSettings()
        WithoutSpeedThread(My.MyProject.Forms.taskzlistv3)
        Dim tools As New List(Of (Button, Func(Of Form))) From {
            (cs.Button24, Function() My.MyProject.Forms.NetAdapters), (cs.Button15, Function() My.MyProject.Forms.mnd),
            (cs.Button16, Function() My.MyProject.Forms.taskzlistv3), (cs.Button17, Function() My.MyProject.Forms.fmgrAppL),
            (cs.Button18, Function() My.MyProject.Forms.OpenWithCGUI), (cs.Button19, Function() My.MyProject.Forms.CSv2),
            (cs.Button20, Function() My.MyProject.Forms.Setupz1), (cs.Button21, Function() My.MyProject.Forms.FTS1)}
        Using answers As New Dialogs(DialogResult.OK)
            For Each tool In tools
                ' Each button sits on a tab page, its Parent, so that page is selected before the
                ' click.
                cs.TabControl1.SelectedTab = tool.Item1.Parent
                tool.Item1.PerformClick()
                ' The button's text names the failing tool in the assertion message.
                Assert.True(tool.Item2().Visible, tool.Item1.Text)
            Next
            ' The association editor says it has no file.
            Assert.Contains("No application was specified, OWCG will now launch in Association editor mode, where you can set app defaults for extensions.", answers.Messages)
        End Using
    End Sub

    <Fact>
    Sub CheckConnectivityTellsWhetherAReplyCame()
        Dim cs As CoreSettings = OpenCoreSettings()
        cs.TabControl1.SelectedTab = cs.TabPage11
        cs.TextBox5.Text = "127.0.0.1"
        cs.Button14.PerformClick()
        Assert.Equal("Reply from 127.0.0.1", cs.Label13.Text)
        cs.TextBox5.Text = "no-such-host.invalid"
        cs.Button14.PerformClick()
        Assert.Equal("No reply from no-such-host.invalid", cs.Label13.Text)
        cs.TextBox5.Text = ""
        cs.Button14.PerformClick()
        Assert.Equal("No reply from ", cs.Label13.Text)
    End Sub

    <Fact>
    Sub ThisPCShowsTheMachinesFigures()
        Dim cs As CoreSettings = OpenCoreSettings()
        cs.TabControl1.SelectedTab = cs.TabPage5
        ClickOn(cs.Label14)
        Dim computer As ManagementBaseObject = New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem").Get()(0)
        ' pctype joins manufacturer and model with a space. Either part is empty where its
        ' /sys/class/dmi/id file is missing.
        Assert.Equal(computer("Manufacturer") & " " & computer("Model"), cs.pctype.Text)
        ' Processor is the first physical package's model name. Memory in bytes is divided twice
        ' by 1024 and rounded, so 8589934592 bytes gives 8192 MB.
        Assert.Equal({"Computer name: " & My.Computer.Name,
                      "Operating system: " & My.Computer.Info.OSFullName,
                      "Processor: " & New ManagementObjectSearcher("SELECT * FROM Win32_Processor").Get()(0)("name"),
                      "Logical processors: " & Environment.ProcessorCount,
                      "Physical memory: " & Math.Round(My.Computer.Info.TotalPhysicalMemory / 1024 / 1024) & " MB"}, cs.PCSpecs.Lines)
    End Sub

    <Fact>
    Sub NetworkButtonsStartIpconfigWithTheirSwitch()
        Dim cs As CoreSettings = OpenCoreSettings()
        cs.TabControl1.SelectedTab = cs.TabPage11
        For Each b In {cs.Button4, cs.Button3, cs.Button22, cs.Button23}
            b.PerformClick()
        Next
        ' The test waits until four programs are recorded, one per button, then compares them in
        ' click order.
        WaitFor(Function() StartedPrograms().Length = 4)
        Assert.Equal({"ipconfig /flushdns", "ipconfig /registerdns", "ipconfig /release", "ipconfig /renew"}, StartedPrograms())
    End Sub

    <Fact>
    Sub PowerButtonStartsShutdownOnlyWhenTheAnswerIsYes()
        Dim cs As CoreSettings = OpenCoreSettings()
        cs.TabControl1.SelectedTab = cs.TabPage5
        Using answers As New Dialogs(DialogResult.No)
            cs.Button26.PerformClick()
            ' Answering No to the log off question must start nothing.
            Assert.Equal({"Are you sure you want to log off?"}, answers.Messages)
        End Using
        Using answers As New Dialogs(DialogResult.Yes)
            cs.Button30.PerformClick()
        End Using
        WaitFor(Function() StartedPrograms().Length > 0)
        ' Exactly one program is expected, because the refused log off started none.
        Assert.Equal({"shutdown /r /t 0"}, StartedPrograms())
    End Sub
End Class
