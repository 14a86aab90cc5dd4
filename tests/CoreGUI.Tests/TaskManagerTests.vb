Imports System.Management

''' <summary>
''' Tests for the task manager window; each test runs in a fresh working folder from WindowTest, so
''' files written by one test never reach another.
''' </summary>
Public Class TaskManagerTests
    Inherits WindowTest

    ''' <summary>Starts sleep under a name of its own, so the test can find it by that name.</summary>
    Private Shared Function StartSleeper(name As String) As Process
        ' The copy's file name becomes the process name shown in the grid; each test's folder is
        ' new, so the copy never meets an existing file.
        Dim program As String = IO.Path.Combine(Environment.CurrentDirectory, name)
        IO.File.Copy("/bin/sleep", program)
        ' The 60-second sleep keeps the process alive well beyond the test's waits.
        Return Process.Start(program, "60")
    End Function

    ''' <summary>
    ''' The first cell of each row, in grid order, so an index here is also a row index.
    ''' </summary>
    Private Shared Function Names(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToList
    End Function

    <Fact>
    Sub DoubleClickedProcessIsEndedByIdOrByName()
        Dim byId As Process = StartSleeper("cguisleeper1")
        Dim byName As Process = StartSleeper("cguisleeper2")
        Dim tm As taskzlistv3 = WithoutSpeedThread(New taskzlistv3)
        tm.Show()
        Dim rows As List(Of String) = Names(tm.DataGridView1)
        ' Double-clicking column 1 opens the chooser with the process id in its Tag, as the next
        ' assert checks.
        DoubleClickCell(tm.DataGridView1, rows.IndexOf("cguisleeper1"), 1)
        Dim chooser As taskzchooseact = Opened(Of taskzchooseact)()
        Assert.Equal(byId.Id.ToString, chooser.Tag)
        chooser.Button1.PerformClick()
        ' WaitForExit returns False if the process still runs after 5 seconds.
        Assert.True(byId.WaitForExit(5000))

        ' This reuses row indexes read before the first kill, so the grid must keep its row order
        ' in between.
        DoubleClickCell(tm.DataGridView1, rows.IndexOf("cguisleeper2"), 0)
        Opened(Of taskzchooseact).Button1.PerformClick()
        Assert.True(byName.WaitForExit(5000))
    End Sub

    <Fact>
    Sub ListsProcessesHidingSystemOnesFromUserProcessesAndShowsProcessorAndMemory()
        My.Computer.FileSystem.WriteAllText("c:\cgui\CGSYSPROC.gui", My.Resources.CGSYSPROC, False)
        ' This is named svchost so that the system-process file marks it; it must still appear in
        ' DataGridView1 but not in UoProc.
        Dim system As Process = StartSleeper("svchost")
        Dim user As Process = StartSleeper("cguisleeper")
        Try
            Dim tm As taskzlistv3 = WithoutSpeedThread(New taskzlistv3)
            tm.Show()
            Assert.Contains("svchost", Names(tm.DataGridView1))
            Assert.Contains("cguisleeper", Names(tm.DataGridView1))
            Assert.DoesNotContain("svchost", Names(tm.UoProc))
            Assert.Contains("cguisleeper", Names(tm.UoProc))

            Dim cpu As ManagementBaseObject = New ManagementObjectSearcher("SELECT * FROM Win32_Processor").Get()(0)
            Assert.Equal(cpu("name"), tm.identifiedCPU.Text)
            Assert.Equal("Cores per Processor: " & cpu("NumberOfCores"), tm.Label11.Text)
            Assert.Equal("Physical Processors: " & New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem").Get()(0)("NumberOfProcessors"), tm.Label10.Text)
            Assert.Equal("Logical Cores: " & Environment.ProcessorCount, tm.Label14.Text)

            ' The label reads 0/0MB until memory is first read.
            WaitFor(Function() tm.freerambartext.Text <> "0/0MB")
            ' Only the total is checked, since free memory changes: 8589934592 bytes gives 8388608
            ' KB, then "/8192MB".
            Assert.Contains("/" & CInt(CInt(My.Computer.Info.TotalPhysicalMemory / 1024) / 1024) & "MB", tm.freerambartext.Text)
        Finally
            ' This runs even when an assert fails, so no sleeper outlives the test.
            system.Kill()
            user.Kill()
        End Try
    End Sub

    <Fact>
    Sub WithoutTheSystemProcessFileUserProcessesAreLeftOut()
        Dim tm As taskzlistv3 = WithoutSpeedThread(New taskzlistv3)
        tm.Show()
        ' This folder has no system-process file, so the user-process tab is removed.
        Assert.DoesNotContain(tm.TabPage3, tm.TabControl1.TabPages.Cast(Of TabPage))
    End Sub

    <Fact>
    Sub OptionsFileIsWrittenWithDefaultsAndItsOptionsAreApplied()
        Dim tm As taskzlistv3 = WithoutSpeedThread(New taskzlistv3)
        tm.Show()
        ' The first Show in a fresh folder writes the defaults.
        Assert.Equal("AOT=false" & Environment.NewLine & "uXPm=false", My.Computer.FileSystem.ReadAllText("c:\cgui\inf\tasklistz.dll"))
        Assert.False(tm.TopMost)
        Assert.False(tm.AlwaysOnTopToolStripMenuItem.Checked)
        Assert.False(tm.UseXPmode)

        ' A new window reads the options again when it is shown.
        My.Computer.FileSystem.WriteAllText("c:\cgui\inf\tasklistz.dll", "AOT=true" & Environment.NewLine & "uXPm=true", False)
        tm = WithoutSpeedThread(New taskzlistv3)
        tm.Show()
        Assert.True(tm.TopMost)
        Assert.True(tm.AlwaysOnTopToolStripMenuItem.Checked)
        Assert.True(tm.UseXPmode)
        Assert.True(tm.XPModeForceUpdateMemoryToolStripMenuItem.Checked)
    End Sub
End Class
