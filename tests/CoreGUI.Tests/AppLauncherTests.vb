''' <summary>
''' Drives the app launcher fmgrAppL and its add dialog fmgrAppLPLUS, then checks the .AppL files
''' left in c:\cgui\cspp, each named after an app and holding its program's path. The add test fills
''' the modal dialog through the callback given to Dialogs, which receives that dialog as d.
''' </summary>
Public Class AppLauncherTests
    Inherits WindowTest

    <Fact>
    Sub ScanAddsTheCommonProgramsThatExist()
        ' An empty file is enough for the scan to count the program as present, and its path
        ' becomes the entry's content.
        My.Computer.FileSystem.WriteAllText("C:\Windows\System32\notepad.exe", "", False)
        Using answers As New Dialogs(DialogResult.OK)
            Dim launcher As New fmgrAppL
            launcher.Show()
            launcher.ScanForCommonApplicationsToolStripMenuItem.PerformClick()
            ' The scan ends with exactly one message.
            Assert.Equal(1, answers.Messages.Count)
        End Using
        Assert.Equal("C:\Windows\System32\notepad.exe", My.Computer.FileSystem.ReadAllText("c:\cgui\cspp\Notepad.AppL"))
        ' No file was created for this program, so the scan must skip it rather than write an
        ' entry for a path that does not exist.
        Assert.False(My.Computer.FileSystem.FileExists("c:\cgui\cspp\Calculator.AppL"))
    End Sub

    <Fact>
    Sub AddAnApplicationWritesItsEntryAndNothingWhenAFieldIsEmpty()
        Dim launcher As New fmgrAppL
        launcher.Show()
        Using answers As New Dialogs(DialogResult.OK, Sub(d)
                                                          Dim add As fmgrAppLPLUS = d
                                                          add.AppName.Text = "Editor"
                                                          add.AppPath.Text = "/usr/bin/editor"
                                                          add.Button1.PerformClick()
                                                      End Sub)
            launcher.AddAnApplicationToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("/usr/bin/editor", My.Computer.FileSystem.ReadAllText("c:\cgui\cspp\Editor.AppL"))

        Using answers As New Dialogs(DialogResult.OK, Sub(d)
                                                          Dim add As fmgrAppLPLUS = d
                                                          add.AppName.Text = "Empty"
                                                          ' With AppPath left empty, Button1 only shows the
                                                          ' critical message and leaves the dialog open, so
                                                          ' Button2 is needed to close it.
                                                          add.Button1.PerformClick()
                                                          add.Button2.PerformClick()
                                                      End Sub)
            launcher.AddAnApplicationToolStripMenuItem.PerformClick()
            Assert.Equal({"Enter the application's name and the path of its program."}, answers.Messages)
        End Using
        Assert.False(My.Computer.FileSystem.FileExists("c:\cgui\cspp\Empty.AppL"))
    End Sub
End Class
