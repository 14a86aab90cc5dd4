''' <summary>
''' Runs the installer wizard and its setupz3 step, checking the folders, the files under
''' c:\cgui\inst and the Run registry value that starts the program at logon. Install follows the
''' wizard from Setupz1 to setupz4 for either install type. Both install tests share it, then check
''' the recorded type and delete the Run value they caused. InstallMessages shows setupz3 alone with
''' a chosen type to reach its failure messages.
''' </summary>
Public Class InstallerTests
    Inherits WindowTest

    ''' <summary>
    ''' A value named CoreGUI under this key, in CurrentUser or LocalMachine, starts the program at
    ''' logon.
    ''' </summary>
    Private Const Run As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"

    ''' <summary>Follows the wizard from Setupz1 to setupz4, choosing the install type on Setupz2.</summary>
    Private Shared Sub Install(forEveryone As Boolean)
        Using answers As New Dialogs(DialogResult.OK)
            My.MyProject.Forms.Setupz1.Show()
            My.MyProject.Forms.Setupz1.Button1.PerformClick()
            Dim choice As Setupz2 = Opened(Of Setupz2)()
            ' Button1 installs for every user and Button2 for this user only, as the two tests
            ' passing True and False expect.
            If forEveryone Then choice.Button1.PerformClick() Else choice.Button2.PerformClick()
            ' setupz4 may not be open at once, so the test waits for it before clicking.
            WaitFor(Function() Opened(Of setupz4)() IsNot Nothing)
            Opened(Of setupz4).Button1.PerformClick()
            Assert.Equal({"Install Complete! Make sure to restart to verify the installation went smoothly."}, answers.Messages)
        End Using
        For Each folder In {"c:\cgui", "c:\cgui\events", "c:\cgui\events\info", "c:\cgui\events\warn", "c:\cgui\events\error"}
            Assert.True(My.Computer.FileSystem.DirectoryExists(folder), folder)
        Next
        Assert.Equal(My.MyProject.Forms.Form1.appver, My.Computer.FileSystem.ReadAllText("c:\cgui\inst\vr.cgui"))
        Assert.Equal("CoreGUI", My.Computer.FileSystem.ReadAllText("c:\cgui\inst\pn.cgui"))
        ' CGSYSPROC.gui must hold the CGSYSPROC resource text unchanged.
        Assert.Equal(My.Resources.CGSYSPROC, My.Computer.FileSystem.ReadAllText("c:\cgui\CGSYSPROC.gui"))
        Assert.True(My.Computer.FileSystem.FileExists("c:\cgui\inst\id.cgui"))
    End Sub

    <Fact>
    Sub InstallForThisUserRegistersTheProgramForThisUser()
        Install(False)
        Assert.Equal("JM", My.Computer.FileSystem.ReadAllText("c:\cgui\inst\ist.cgui"))
        Using key = My.Computer.Registry.CurrentUser.OpenSubKey(Run, True)
            Assert.Equal("c:\cgui\coregui.exe", key.GetValue("CoreGUI"))
            ' The value is deleted so it does not stay behind for later tests or the machine.
            key.DeleteValue("CoreGUI")
        End Using
    End Sub

    <Fact>
    Sub InstallForEveryoneRegistersTheProgramForTheMachine()
        Install(True)
        Assert.Equal("LM", My.Computer.FileSystem.ReadAllText("c:\cgui\inst\ist.cgui"))
        Using key = My.Computer.Registry.LocalMachine.OpenSubKey(Run, True)
            Assert.Equal("c:\cgui\coregui.exe", key.GetValue("CoreGUI"))
            key.DeleteValue("CoreGUI")
        End Using
    End Sub

    ''' <summary>Shows setupz3 for the install type and gives the messages it showed.</summary>
    Private Shared Function InstallMessages(type As String) As String()
        Using answers As New Dialogs(DialogResult.OK)
            Dim installing As setupz3 = My.MyProject.Forms.setupz3
            ' setupz3 reads its install type from Tag.
            installing.Tag = type
            installing.Show()
            ' Its messages come after Show returns, so the test waits for the first one before
            ' taking them all.
            WaitFor(Function() answers.Messages.Count > 0)
            Return answers.Messages.ToArray
        End Using
    End Function

    <Fact>
    Sub UnknownInstallTypeStopsWithItsMessage()
        Assert.Equal({"Invalid installation type. Installation cannot continue."}, InstallMessages("someone"))
        ' An unknown type must stop before anything is created, not even c:\cgui.
        Assert.False(My.Computer.FileSystem.DirectoryExists("c:\cgui"))
    End Sub

    <Fact>
    Sub InstallThatCannotWriteItsFilesStopsWithItsMessage()
        ' The folder exists, and a folder where the install date goes makes writing it fail.
        My.Computer.FileSystem.CreateDirectory("c:\cgui")
        My.Computer.FileSystem.CreateDirectory("c:\cgui\inst\id.cgui")
        ' Only the failure message is expected, not the completion message.
        Assert.Equal({"Installation failed at IE:4."}, InstallMessages("justme"))
    End Sub

    <Fact>
    Sub DisableAutomaticStartupRemovesTheRunValue()
        My.Computer.Registry.CurrentUser.OpenSubKey(Run, True).SetValue("CoreGUI", "c:\cgui\coregui.exe")
        Using answers As New Dialogs(DialogResult.Yes)
            My.MyProject.Forms.Setupz1.Show()
            ' rembutton asks before removing, and Yes is answered here. The success message is the
            ' last one shown.
            ClickOn(My.MyProject.Forms.Setupz1.rembutton)
            Assert.Equal("Uninstallation successful. A reboot is required.", answers.Messages.Last)
        End Using
        ' GetValue gives Nothing for a name that is absent, so the value is gone and not just
        ' emptied.
        Assert.Null(My.Computer.Registry.CurrentUser.OpenSubKey(Run).GetValue("CoreGUI"))
    End Sub
End Class
