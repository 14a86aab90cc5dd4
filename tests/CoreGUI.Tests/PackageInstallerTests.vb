''' <summary>
''' Opens PackageInst with a package name in its Tag and checks the shown name, version and whether
''' Install is enabled. Only known names with a download can be installed. An unknown name shows its
''' error and leaves Install disabled. One package's version comes from a server, and its installer
''' is saved to the desktop.
''' </summary>
Public Class PackageInstallerTests
    Inherits WindowTest

    <Fact>
    Sub NoIdeaCLIShowsTheServedVersionAndInstallDownloadsItsInstallerOverHttps()
        Dim pi As New PackageInst With {.Tag = "instnoidea"}
        pi.Show()
        Assert.Equal("V1.2.3", pi.PackageVersion.Text)
        ' The download stand-in serves the installer over HTTPS only. Under Mono the downloaded
        ' file cannot be started, and that message is answered.
        Using answers As New Dialogs(DialogResult.OK)
            pi.InstallButton.PerformClick()
        End Using
        ' The installer is saved on the desktop under its own file name.
        Dim installer As String = My.Computer.FileSystem.SpecialDirectories.Desktop & "\InstNoIdea.exe"
        Assert.StartsWith("Stand-in for the NoIdeaCLI network installer", My.Computer.FileSystem.ReadAllText(installer))
    End Sub

    <Fact>
    Sub KnownPackagesShowTheirNameAndOnlyThoseWithADownloadCanBeInstalled()
        ' Each tuple holds the Tag, the expected name and whether Install is enabled.
        For Each known In {("firefox", "Mozilla FireFox", True), ("chrome", "Google Chrome", True), ("cbIPfRDP", "Cob's block IP from RDP/FTP", False)}
            Dim pi As New PackageInst With {.Tag = known.Item1}
            pi.Show()
            Assert.Equal(known.Item2, pi.PackageName.Text)
            Assert.Equal(known.Item3, pi.InstallButton.Enabled)
        Next
        Using answers As New Dialogs(DialogResult.OK)
            Dim pi As New PackageInst With {.Tag = "nopackage"}
            pi.Show()
            Assert.Equal({"Package unreadable, corrupt or not compatible."}, answers.Messages)
            Assert.Equal("Unknown/Corrupt Package", pi.PackageName.Text)
            Assert.False(pi.InstallButton.Enabled)
        End Using
    End Sub
End Class
