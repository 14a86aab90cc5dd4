Imports System.Reflection

Public Class MapNetworkDriveTests
    Inherits WindowTest

    <Fact>
    Sub MapsADriveWithAndWithoutAUserName()
        Using answers As New Dialogs(DialogResult.OK)
            Dim map As New mnd
            map.Show()
            map.SelectedDrive.Text = "x:"
            map.SelectedPath.Text = "\\server\share"
            map.Button1.PerformClick()
            ' A successful mapping closes and disposes the window.
            Assert.True(map.IsDisposed)

            map = New mnd
            map.Show()
            ' The new window no longer offers x:, which the first mapping took.
            Assert.DoesNotContain("x:", map.SelectedDrive.Items.Cast(Of String))
            map.SelectedDrive.Text = "y:"
            map.SelectedPath.Text = "\\server\private"
            map.SelectedUsername.Text = "alice"
            map.SelectedPassword.Text = "secret"
            map.Button1.PerformClick()
            Assert.Equal({"Drive successfully mapped.", "Drive successfully mapped."}, answers.Messages)
        End Using
        Dim started As String() = StartedPrograms()
        ' Each mapping starts net use with the drive first. Credentials go last, as /USER:name
        ' password.
        Assert.StartsWith("net use x: ", started(0))
        Assert.EndsWith(" /USER:alice secret", started(1))
    End Sub

    <Fact>
    Sub RefusesAnEmptyPathAndADriveLetterNotOffered()
        ' A c:\ folder exists, so c: counts as taken and is not offered.
        My.Computer.FileSystem.CreateDirectory("c:\")
        Using answers As New Dialogs(DialogResult.OK)
            Dim map As New mnd
            map.Show()
            map.SelectedDrive.Text = "x:"
            map.Button1.PerformClick()
            Assert.Equal({"No Drive Path"}, answers.Messages)

            Assert.DoesNotContain("c:", map.SelectedDrive.Items.Cast(Of String))
            ' Typing a letter that is not offered shows the error and clears the box.
            map.SelectedDrive.Text = "c:"
            Assert.Equal("Invalid drive specification", answers.Messages(1))
            Assert.Equal("", map.SelectedDrive.Text)
        End Using
        Assert.Empty(StartedPrograms())
    End Sub

    <Fact>
    Sub QuoteArgumentEscapesQuotesAndTrailingBackslashes()
        Dim quote As MethodInfo = GetType(mnd).GetMethod("QuoteArgument", BindingFlags.NonPublic Or BindingFlags.Static)
        ' The text is wrapped in quotes. A backslash before a quote is doubled and the quote
        ' escaped, so a\"b becomes "a\\\"b". A trailing backslash is doubled so it cannot escape
        ' the closing quote.
        Assert.Equal("""a\\\""b""", quote.Invoke(Nothing, {"a\""b"}))
        Assert.Equal("""\\srv\share\\""", quote.Invoke(Nothing, {"\\srv\share\"}))
    End Sub
End Class
