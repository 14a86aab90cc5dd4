Imports System.Windows.Forms

''' <summary>
''' A package-detail form whose content is chosen by the string in Me.Tag, which the caller must set
''' before the form loads. PackageInst_Load fills the icon, name, version, description and size
''' labels for that tag, and InstallButton_Click reuses the same tag to download a setup program and
''' start it. Both handlers compare Me.Tag against the same literals, so a new package needs a
''' branch in each.
''' </summary>
Public Class PackageInst
    Private Sub packageDesc_TextChanged(sender As Object, e As EventArgs) Handles packageDesc.TextChanged

    End Sub

    ''' <summary>
    ''' Branches on Me.Tag; a tag matching none of the literals falls to the Else branch, which
    ''' disables Install and reports the package as unreadable. Only the "instnoidea" branch touches
    ''' the network here.
    ''' </summary>
    Private Sub PackageInst_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Debug.WriteLine("[" & My.Application.Info.AssemblyName & "] PackageInst is loading up...")

        'Is there a package to install anyway?
        Debug.WriteLine("[" & My.Application.Info.AssemblyName & "] Detecting the package..." & Me.Tag)
        ' This tag changes nothing, so every control keeps its designer state.
        If Me.Tag = "dummyMate" Then

        ElseIf Me.Tag = "instnoidea" Then
            InstallButton.Enabled = True
            PackageIcon.Image = My.Resources.noidea
            PackageName.Text = "NoIdeaCLI"
            ' The old version file is deleted first because DownloadFile without an overwrite
            ' argument throws when the target already exists; a failed delete, such as when no
            ' file is there, is ignored.
            Dim verloc As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\curver.inf"
            Try
                My.Computer.FileSystem.DeleteFile(verloc)
            Catch ex As Exception

            End Try
            Try
                My.Computer.Network.DownloadFile("http://www.downloads.example/instadl/ai/ncli/current.ver.inf", verloc)
                ' The downloaded text is shown as the version exactly as read; any download or
                ' read failure leaves "V0.0.0" instead.
                PackageVersion.Text = My.Computer.FileSystem.ReadAllText(verloc)
            Catch ex As Exception
                PackageVersion.Text = "V0.0.0"
            End Try

            packageDesc.Text = "NoIdeaCLI. A constantly in-development command line interface for CORE-GUI and standalone." & Environment.NewLine & Environment.NewLine & "A network based installer will be downloaded and run instead of NoIdeaCLI. This installer allows you to get the latest build or development branch build."
            PackageSize.Text = "Download Size: 250KB"
        ElseIf Me.Tag = "firefox" Then
            InstallButton.Enabled = True
            PackageIcon.Image = Nothing
            PackageName.Text = "Mozilla FireFox"


            Try
                PackageVersion.Text = "V63.0"
            Catch ex As Exception
                PackageVersion.Text = "V0.0.0"
            End Try

            packageDesc.Text = "Open source browser built by Mozilla." & Environment.NewLine & Environment.NewLine & "Firefox 63.0 Win32 en-gb"
            PackageSize.Text = "Download Size: 40MB download + Installation."
        ElseIf Me.Tag = "chrome" Then
            InstallButton.Enabled = True
            PackageIcon.Image = Nothing
            PackageName.Text = "Google Chrome"
            Try
                PackageVersion.Text = " Latest Version"
            Catch ex As Exception
                PackageVersion.Text = "V0.0.0"
            End Try
            packageDesc.Text = "Internet browser by Google" & Environment.NewLine & Environment.NewLine & ""
            PackageSize.Text = "Download Size: 60MB download + Installation."
        ElseIf Me.Tag = "cbIPfRDP" Then
            ' Shown only: Install has no download for this package.
            InstallButton.Enabled = False

            ' packageDesc is not set in this branch, so it keeps its designer text, and
            ' InstallButton_Click has no branch for this tag.
            PackageIcon.Image = My.Resources.CobsWall
            PackageName.Text = "Cob's block IP from RDP/FTP"
            PackageVersion.Text = "v1.0.5p"
            PackageSize.Text = "Download Size: ~5MB"
        Else
            'Here is an unknown package or a corrupt package

            Debug.WriteLine("[" & My.Application.Info.AssemblyName & "] Can't recognise that package...")
            InstallButton.Enabled = False
            PackageIcon.Image = My.Resources.redlight
            PackageName.Text = "Unknown/Corrupt Package"
            PackageVersion.Text = "V0.0.0"
            packageDesc.Text = "This is an unknown/corrupt package that cannot be regonised or installed. Please try redownloading the package, or check for Core-GUI Updates and run again."
            PackageSize.Text = "Download Size: 0KB"
            ' MsgBox is modal, so Load waits here until the message is dismissed.
            MsgBox("Package unreadable, corrupt or not compatible.", MsgBoxStyle.Critical, "Package Installer")
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without installing anything.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each branch disables Install before its download because DownloadFile runs synchronously on
    ''' the UI thread, and this keeps a second click from starting another download. Tags without a
    ''' branch here do nothing on click.
    ''' </summary>
    Private Sub InstallButton_Click(sender As Object, e As EventArgs) Handles InstallButton.Click
        If Me.Tag = "instnoidea" Then

            InstallButton.Enabled = False


            packageDesc.Text = "Please wait while installing No-Idea-CLI Network Based Installation Tool...."
            ' Any earlier copy on the desktop is removed so the download below can write its file;
            ' if the delete fails, DownloadFile throws and the outer Catch shows its message.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\InstNoIdea.exe") Then
                Try
                    My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Desktop & "\InstNoIdea.exe")
                Catch ex As Exception

                End Try

            Else

            End If

            Try
                ' Over HTTPS, so that the installer that runs is the one the server sent.
                My.Computer.Network.DownloadFile("https://www.downloads.example/instadl/ai/ncli/InstNoIdea.exe", My.Computer.FileSystem.SpecialDirectories.Desktop & "\InstNoIdea.exe")


                ' The form closes only after Process.Start returns; a download or launch error
                ' shows a message and leaves the form open with Install still disabled.
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\InstNoIdea.exe") Then
                    Try

                        Process.Start(My.Computer.FileSystem.SpecialDirectories.Desktop & "\InstNoIdea.exe")

                        Me.Close()

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                Else
                    MsgBox("Download failed.", MsgBoxStyle.Critical)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf Me.Tag = "firefox" Then
            InstallButton.Enabled = False
            ' Unlike the "instnoidea" branch, a download error here only shows a message and
            ' execution continues to the existence check.
            Dim setupdl As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\instff.exe"
            Dim uri As String = "https://ftp.mozilla.org/pub/firefox/releases/56.0.2/win32/en-US/Firefox%20Setup%2056.0.2.exe"
            If My.Computer.FileSystem.FileExists(setupdl) Then
                Try
                    My.Computer.FileSystem.DeleteFile(setupdl)
                Catch ex As Exception

                End Try
            Else

            End If
            Try
                My.Computer.Network.DownloadFile(uri, setupdl)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Whatever file is at setupdl is started; if none exists nothing runs and no message
            ' is shown.
            If My.Computer.FileSystem.FileExists(setupdl) Then
                Try
                    Process.Start(setupdl)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else

            End If
            ' Closes the form whether or not the download or launch succeeded.
            Me.Close()

        ElseIf Me.Tag = "chrome" Then
            InstallButton.Enabled = False

            ' Same delete, download, launch and close sequence as the "firefox" branch, using its
            ' own temp file name.
            Dim setupdl As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\instgc.exe"
            Dim uri As String = "https://dl.google.com/tag/s/appguid%3D%7B8A69D345-D564-463C-AFF1-A69D9E530F96%7D%26iid%3D%7B162CBE9D-8F5D-7416-FDF7-03AF1806B694%7D%26lang%3Den%26browser%3D4%26usagestats%3D0%26appname%3DGoogle%2520Chrome%26needsadmin%3Dprefers%26ap%3Dx64-stable-statsdef_1%26installdataindex%3Dempty/update2/installers/ChromeSetup.exe"
            If My.Computer.FileSystem.FileExists(setupdl) Then
                Try
                    My.Computer.FileSystem.DeleteFile(setupdl)
                Catch ex As Exception

                End Try
            Else

            End If
            Try
                My.Computer.Network.DownloadFile(uri, setupdl)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            If My.Computer.FileSystem.FileExists(setupdl) Then
                Try
                    Process.Start(setupdl)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else

            End If
            Me.Close()


        End If
    End Sub
End Class
