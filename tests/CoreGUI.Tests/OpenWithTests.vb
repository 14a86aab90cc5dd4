''' <summary>
''' Opens OpenWithCGUI with or without a file and double-clicks a row of its program list. It checks
''' which command line starts, that the window closes after starting one, and that a folder named
''' after the file's extension is made under c:\cgui\aps.
''' </summary>
Public Class OpenWithTests
    Inherits WindowTest

    <Fact>
    Sub DoubleClickingNotepadStartsItWithTheFileAndCloses()
        Using answers As New Dialogs(DialogResult.OK)
            Dim ow As New OpenWithCGUI With {.ApplicationType = "txt", .applicationpath = "notes.txt"}
            ow.Show()
            DoubleClickCell(ow.DataGridView1, 1, 0)
            Assert.True(ow.IsDisposed)
        End Using
        WaitFor(Function() StartedPrograms().Length > 0)
        Assert.Equal({"Notepad notes.txt"}, StartedPrograms())
        Assert.True(My.Computer.FileSystem.DirectoryExists("c:\cgui\aps\txt"))
    End Sub

    <Fact>
    Sub DefaultProcessStarterStartsTheFileItself()
        ' An executable file that says when it is started: a copy of the stand-ins' script.
        IO.File.Copy(Environment.GetEnvironmentVariable("PATH").Split(":"c)(0) & "/stand-in", "document")
        Using answers As New Dialogs(DialogResult.OK)
            Dim ow As New OpenWithCGUI With {.applicationpath = IO.Path.GetFullPath("document")}
            ow.Show()
            DoubleClickCell(ow.DataGridView1, 0, 0)
            Assert.True(ow.IsDisposed)
        End Using
        WaitFor(Function() StartedPrograms().Length > 0)
        ' The file itself is started with an empty argument list, which leaves the trailing space.
        Assert.Equal({"document "}, StartedPrograms())
    End Sub

    <Fact>
    Sub WithNoFileItSaysSoAndStartsNothing()
        Using answers As New Dialogs(DialogResult.OK)
            Dim ow As New OpenWithCGUI
            ow.Show()
            DoubleClickCell(ow.DataGridView1, 1, 0)
            Assert.Equal("No application has tried to start.", answers.Messages.Last)
        End Using
        ' With no file the extension taken is exe, and its folder is still made.
        Assert.True(My.Computer.FileSystem.DirectoryExists("c:\cgui\aps\exe"))
        Assert.Empty(StartedPrograms())
    End Sub
End Class
