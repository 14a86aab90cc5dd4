''' <summary>
''' Starts Form1 as the program would, with or without a file argument, and runs first time setup.
''' It checks which windows open and what they read.
''' </summary>
Public Class StartTests
    Inherits WindowTest

    <Fact>
    Sub PackageChooserOpensPackageInstallerWithTheChosenPackage()
        ' With no arguments, Form1 opens no Open With window.
        SetCommandLine()
        Dim main As New Form1
        main.Show()
        main.ComboBox1.Text = "cbIPfRDP"
        main.Button2.PerformClick()
        Dim pi As PackageInst = Opened(Of PackageInst)()
        Assert.Equal("cbIPfRDP", pi.Tag)
        Assert.Equal("Cob's block IP from RDP/FTP", pi.PackageName.Text)
    End Sub

    <Fact>
    Sub FileArgumentOpensOpenWithForIt()
        SetCommandLine("/tmp/notes.txt")
        Using answers As New Dialogs(DialogResult.OK)
            Dim main As New Form1
            main.Show()
            Dim ow As OpenWithCGUI = Opened(Of OpenWithCGUI)()
            Assert.Equal("txt", ow.ApplicationType)
            ' The extension's dot is trimmed, so /tmp/notes.txt gives txt.
            Assert.Equal("/tmp/notes.txt", ow.applicationpath)
            Assert.True(My.Computer.FileSystem.DirectoryExists("c:\cgui\aps\txt"))
        End Using
    End Sub

    <Fact>
    Sub FirstTimeSetupWritesTheChosenOpacityAndMarksItDone()
        My.Computer.FileSystem.CreateDirectory("c:\cgui")
        Dim fts As FTS1 = My.MyProject.Forms.FTS1
        Using answers As New Dialogs(DialogResult.OK, Sub(d)
                                                          Dim setup As FTS2 = d
                                                          ' Value 50 is stored as 50 / 100 = 0.5.
                                                          setup.TrackBar1.Value = 50
                                                          setup.Button1.PerformClick()
                                                      End Sub)
            fts.Show()
            ' FTS2 closing closes FTS1 through BeginInvoke, so the test waits until FTS1 is
            ' disposed.
            WaitFor(Function() fts.IsDisposed)
        End Using
        Assert.True(My.Computer.FileSystem.FileExists("c:\cgui\inf\fts.dll"))
        Assert.Equal(0.5, CDbl(My.Computer.FileSystem.ReadAllText("c:\cgui\inf\f1ops.dll")))
        ' A new Form1 reads f1ops.dll in its constructor, so its opacity is 0.5.
        Assert.Equal(0.5, New Form1().Opacity, 2)
    End Sub
End Class
