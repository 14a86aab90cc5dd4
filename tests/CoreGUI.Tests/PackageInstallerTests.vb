Public Class PackageInstallerTests
    Inherits WindowTest

    <Fact>
    Sub NoIdeaCLIShowsTheServedVersionAndInstallDownloadsItsInstaller()
        Dim pi As New PackageInst With {.Tag = "instnoidea"}
        pi.Show()
        Assert.Equal("V1.2.3", pi.PackageVersion.Text)
        pi.InstallButton.PerformClick()
        Dim installer As String = My.Computer.FileSystem.SpecialDirectories.Desktop & "\InstNoIdea.exe"
        Assert.StartsWith("Stand-in for the NoIdeaCLI network installer", My.Computer.FileSystem.ReadAllText(installer))
    End Sub

    <Fact>
    Sub KnownPackagesShowTheirNameAndAnUnknownOneCannotBeInstalled()
        For Each known In {("firefox", "Mozilla FireFox"), ("chrome", "Google Chrome"), ("cbIPfRDP", "Cob's block IP from RDP/FTP")}
            Dim pi As New PackageInst With {.Tag = known.Item1}
            pi.Show()
            Assert.Equal(known.Item2, pi.PackageNAme.Text)
            Assert.True(pi.InstallButton.Enabled)
        Next
        Using answers As New Dialogs(DialogResult.OK)
            Dim pi As New PackageInst With {.Tag = "nopackage"}
            pi.Show()
            Assert.Equal({"Package unreadable, corrupt or not compatible."}, answers.Messages)
            Assert.Equal("Unknown/Corrupt Package", pi.PackageNAme.Text)
            Assert.False(pi.InstallButton.Enabled)
        End Using
    End Sub
End Class
