' Runs a task-manager window that lists running processes, shows processor details from WMI and
' refreshes memory, process-count and CPU gauges on a timer. Startup goes through taskzinit, which
' reads or creates a two-line settings file, starts a background thread that polls CPU clock
' speed, and then calls ssreload to fill the grids. The frb timer reads curcpuspeed, which that
' thread writes, and AntiCrashSystem, which tracks timer failures. Errors go to unsignedCrash,
' which shows them only in a "dev unsigned" build.
Imports System.IO

Public Class taskzlistv3
    ''' <summary>
    ''' Background worker that runs procspd for the life of the form; taskzinit starts it and
    ''' FormClosing suspends it.
    ''' </summary>
    Dim thread As New System.Threading.Thread(AddressOf procspd)
    Public cpu As New System.Diagnostics.PerformanceCounter
    Public gpu As New System.Diagnostics.PerformanceCounter
    ''' <summary>
    ''' When True, the memory bar is scaled in MB; when False, in whole GB.
    ''' </summary>
    Public UseXPmode As Boolean = False
    Public instdir As String = "c:\cgui"
    ''' <summary>
    ''' Written by the procspd thread and read by frb_Tick, which copies it into Label9 on the UI
    ''' thread.
    ''' </summary>
    Public curcpuspeed As String = Nothing
    ''' <summary>
    ''' Set by taskzinit before the first ssreload, because ssreload only builds the UoProc list
    ''' when this is True.
    ''' </summary>
    Public SysProcFound As Boolean = False
    ''' <summary>
    ''' Counts frb_Tick failures: 0 means none yet, and 1 means the CPU gauge section has been
    ''' switched off after the first failure.
    ''' </summary>
    Dim AntiCrashSystem As Integer = 0
    Public UnsignedAppCrashTag As String = "taskzlistv3-dev-unrel"
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    Public Sub unsignedCrash()
        ' Outside a build whose appver contains "dev unsigned", the caller's stored message is
        ' kept but nothing is shown.
        If Form1.appver.Contains("dev unsigned") = True Then
            Dim ACR As New AppCrash
            ACR.Tag = UnsignedAppCrashTag
            ACR.TextBox1.Text = unsignedAppCrashLog
            ACR.Show()
        Else
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ssreload()
    End Sub
    ''' <summary>
    ''' Rebuilds both grids from a fresh snapshot of processes. DataGridView1 gets every process,
    ''' and UoProc gets only those whose lowercase name does not appear anywhere in the
    ''' system-process file text. The match is a substring test, so a process is treated as listed
    ''' if its name occurs inside a longer listed name.
    ''' </summary>
    Public Sub ssreload()
        Dim Counter As Integer = 0
        DataGridView1.Rows.Clear()
        UoProc.Rows.Clear()
        For Each myProcess As Process In Process.GetProcesses
            If SysProcFound = True Then
                ' The file is read again for each process on every reload, so edits to it show up
                ' on the next rescan.
                Dim uprocs As String = My.Computer.FileSystem.ReadAllText("c:\cgui\CGSYSPROC.gui")
                If uprocs.ToLower.Contains(myProcess.ProcessName.ToLower) Then
                Else
                    UoProc.Rows.Insert(0, New Object() {myProcess.ProcessName, myProcess.Id.ToString})
                End If
            Else
            End If
            ' Rows are inserted at the top and then ordered by the name column; only DataGridView1
            ' is sorted, so UoProc keeps reverse enumeration order.
            DataGridView1.Rows.Insert(0, New Object() {myProcess.ProcessName, myProcess.Id.ToString})
            Counter += 1
        Next
        DataGridView1.Sort(DataGridView1.Columns.Item(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.Text = "Task Manager - CoreGUI\int\tasklistz - " & Counter & " processiz"
        Dim getprocinfo As New Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        Dim procname As String = Nothing
        For Each proc As Management.ManagementBaseObject In getprocinfo.Get
            ' With several processor sockets, the first processor found names the CPU, but the
            ' core-count label ends up showing the last one.
            If procname = Nothing Then
                procname = proc("name").ToString
                identifiedCPU.Text = procname
            Else
            End If
            Try
                Label11.Text = "Cores per Processor: " & proc("NumberOfCores").ToString
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message
                unsignedCrash()
            End Try

        Next
        Label14.Text = "Logical Cores: " & Environment.ProcessorCount

        Dim sysinf As New Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        For Each sys As Management.ManagementBaseObject In sysinf.Get
            Try
                Label10.Text = "Physical Processors: " & sys("NumberOfProcessors").ToString
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message
                unsignedCrash()
            End Try
        Next
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub RescanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RescanToolStripMenuItem.Click
        ssreload()
    End Sub

    Private Sub tasklistz_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taskzinit()
    End Sub
    Public Sub taskzinit()
        ' The settings file holds "AOT=false" on line one and "uXPm=false" on line two, compared
        ' without regard to case. Any other text on a line turns that option on, so "AOT=true" or
        ' "yes" both make the window topmost.
        If My.Computer.FileSystem.FileExists("c:\cgui\inf\tasklistz.dll") = True Then
            Dim optionline As String
            Try
                Dim Line As Integer = 0 'the # of the line -1 (since arrays start at 0)
                ' If the file has only one line, the first option is applied and then the read of
                ' line two throws into the catch below.
                optionline = File.ReadAllLines("c:\cgui\inf\tasklistz.dll").ElementAt(Line)
                If optionline.ToLower = "aot=false" Then
                Else
                    Me.TopMost = True
                    AlwaysOnTopToolStripMenuItem.Checked = True
                End If

                Dim Line2 As Integer = 1 'the # of the line -1 (since arrays start at 0)
                optionline = File.ReadAllLines("c:\cgui\inf\tasklistz.dll").ElementAt(Line2)
                If optionline.ToLower = "uxpm=false" Then
                Else
                    XPModeForceUpdateMemoryToolStripMenuItem.Checked = True
                    UseXPmode = True
                End If
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message
                unsignedCrash()
            End Try
        Else
            Try
                ' After writing defaults it calls itself, which now finds the file, starts the
                ' thread and reloads, and then exits. This stops the remaining steps from running
                ' a second time. If the write fails, execution falls through and continues with
                ' the defaults left unchanged.
                My.Computer.FileSystem.WriteAllText("c:\cgui\inf\tasklistz.dll", "AOT=false" & Environment.NewLine & "uXPm=false", False)
                taskzinit()
                Exit Sub
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message
                unsignedCrash()
            End Try
        End If
        Try
            ' A thread can be started only once, and a second Start throws into the catch below.
            ' In the background, so that once suspended on closing it doesn't keep the program
            ' running.
            thread.IsBackground = True
            thread.Start()
        Catch ex As Exception
            unsignedAppCrashLog = ex.Message
            unsignedCrash()
        End Try
        ' This must run before ssreload so that the flag is set when the grid is filled. Without
        ' the file, the first tab page is removed.
        If My.Computer.FileSystem.FileExists("c:\cgui\CGSYSPROC.gui") = True Then
            SysProcFound = True
        Else
            SysProcFound = False
            TabControl1.TabPages.RemoveAt(0)
        End If
        Debug.WriteLine("[tasklistz] Task Manager")
        ssreload()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Debug.WriteLine("[tasklistz] Detected action, waiting for taskzchooseact")
        Dim cd As New taskzchooseact
        ' Passes the value of whichever cell is current, so the chooser receives either the
        ' process name or the Id text, depending on the column clicked.
        cd.Tag = DataGridView1.CurrentCell.Value
        cd.Show()
    End Sub

    ''' <summary>
    ''' Periodic refresh of the memory, process-count and CPU gauges. Assigning a Double to an
    ''' Integer rounds to the nearest whole number. For example, 8589934592 bytes becomes 8192 MB
    ''' and then 8 GB, and 3.6 GB free rounds to 4.
    ''' </summary>
    Private Sub frb_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frb.Tick
        Try
            Dim totalram As Integer = Nothing
            Dim workingoutram As Integer = Nothing
            totalram = My.Computer.Info.TotalPhysicalMemory / 1024
            totalram = totalram / 1024
            workingoutram = My.Computer.Info.AvailablePhysicalMemory / 1024
            workingoutram = workingoutram / 1024

            freerambartext.Text = (totalram - workingoutram) & "/" & totalram & "MB"
            If UseXPmode = True Then
                freerambar.Maximum = totalram
                freerambar.Minimum = 0
                freerambar.Value = (totalram - workingoutram)
            Else
                ' In GB mode, 8192 MB total and 3072 MB free become 8 and 3, so the bar shows 5 of
                ' 8. In XP mode the same machine shows 5120 of 8192.
                totalram = totalram / 1024
                workingoutram = workingoutram / 1024
                freerambar.Maximum = totalram
                freerambar.Value = (totalram - workingoutram)
                Try
                    freerambartext.Text = freerambartext.Text & Environment.NewLine & totalram - workingoutram & "GB / " & totalram & "GB"
                Catch ex As Exception
                    unsignedAppCrashLog = ex.Message
                    unsignedCrash()
                End Try
            End If


            Dim Counter As Integer
            For Each myProcess As Process In Process.GetProcesses
                Counter += 1
            Next
            Try
                ' When the process count rises above the bar's maximum, only the maximum is raised
                ' on that tick, and the value catches up on the next tick.
                If Counter > ProgressBar1.Maximum Then
                    ProgressBar1.Maximum = Counter
                Else
                    ProgressBar1.Value = Counter
                End If
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message
                unsignedCrash()
            End Try


            Label1.Text = Counter & " processiz"
            ' After one failure, AntiCrashSystem is 1 and this whole CPU section is skipped on
            ' later ticks, while memory and process counts keep updating.
            If AntiCrashSystem = 0 Then
                With cpu
                    .CategoryName = "Processor"
                    .CounterName = "% Processor Time"
                    .InstanceName = "_Total"

                End With
                ' The counter is read once per tick; for "% Processor Time" the very first
                ' NextValue returns 0 because it needs two samples.
                Dim intValue As Integer = cpu.NextValue
                Label2.Text = intValue & "% CPU"
                Label5.Text = "Utilisation: " & intValue & "%"
                ProgressBar8.Value = intValue
                ' ProgressBar4 copies ProgressBar2 before ProgressBar2 is updated, so it shows the
                ' reading from one tick earlier.
                ProgressBar4.Value = ProgressBar2.Value
                ProgressBar2.Maximum = 100
                ProgressBar2.Value = intValue
                Label9.Text = curcpuspeed
            Else
            End If
        Catch ex As Exception
            unsignedAppCrashLog = ex.Message
            unsignedCrash()
            ' The first failure marks the CPU section as off and restarts the timer. A second
            ' failure, meaning one outside that section, stops the timer and shows a modal crash
            ' dialog.
            If AntiCrashSystem = 0 Then
                AntiCrashSystem = 1
                frb.Stop()
                frb.Start()
            Else
                frb.Stop()
                Dim CRASH As New AppCrash
                CRASH.Label1.Text = CRASH.Label1.Text.Replace("APPNAME", "Task Manager")
                CRASH.TextBox1.AppendText(Environment.NewLine & ex.Message & Environment.NewLine & "Task manager will continue to work with limited functionality.")
                CRASH.ShowDialog()

            End If

        End Try

    End Sub
    ''' <summary>
    ''' Loops until the thread is stopped, querying Win32_Processor through late-bound WMI. With
    ''' several processors, curcpuspeed keeps the last one's CurrentClockSpeed. Each failed query is
    ''' reported and the loop continues.
    ''' </summary>
    Public Sub procspd()
        Try
            While True
                Try
                    Dim wmi As Object, processors As Object, processor As Object 'For Speed Detection
                    wmi = GetObject("WinMgmts:")
                    processors = wmi.instancesof("Win32_Processor") 'For Speed Detection
                    For Each processor In processors 'For Speed Detection
                        curcpuspeed = "CPU Speed: " & processor.CurrentClockSpeed.ToString & " Mhz"
                    Next processor
                Catch ex As Exception
                    unsignedAppCrashLog = ex.Message
                    unsignedCrash()
                End Try
            End While
        Catch ex As Exception
            ' An abort of the thread is recognised by its message text and ignored; any other
            ' escaping error shows a crash dialog and closes the form.
            If ex.Message.ToLower = "thread was being aborted." Then
            Else
                Dim CRASH As New AppCrash
                CRASH.Label1.Text = CRASH.Label1.Text.Replace("APPNAME", "Task Manager")
                CRASH.TextBox1.AppendText(Environment.NewLine & ex.Message)
                CRASH.ShowDialog()
                Me.Close()
            End If

        End Try


    End Sub

    ''' <summary>
    ''' The interval, in milliseconds, sets how often frb_Tick refreshes all gauges; each menu item
    ''' just picks a different value.
    ''' </summary>
    Private Sub Slow5000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slow5000ToolStripMenuItem.Click
        frb.Interval = 5000
    End Sub

    Private Sub Default2000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Default2000ToolStripMenuItem.Click
        frb.Interval = 2000
    End Sub

    Private Sub FastToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastToolStripMenuItem.Click
        frb.Interval = 1000
    End Sub

    Private Sub VeryFast500ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VeryFast500ToolStripMenuItem.Click
        frb.Interval = 500
    End Sub

    Private Sub Realtime100ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Realtime100ToolStripMenuItem.Click
        frb.Interval = 100
    End Sub

    Private Sub freerambar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freerambar.Click
        MsgBox("FreeRAMbar based application: Current Values:" & Environment.NewLine & "Max: " & freerambar.Maximum & Environment.NewLine & "Min: " & freerambar.Minimum & Environment.NewLine & "Current: " & freerambar.Value.ToString)
    End Sub

    ''' <summary>
    ''' Flips the mode flag and menu check, then recalculates the bar in GB whatever the new mode
    ''' is, followed by diagnostic boxes. frb_Tick rescales the bar to the chosen mode on its next
    ''' tick.
    ''' </summary>
    Private Sub XPModeForceUpdateMemoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XPModeForceUpdateMemoryToolStripMenuItem.Click
        If XPModeForceUpdateMemoryToolStripMenuItem.Checked = True Then
            UseXPmode = False
            XPModeForceUpdateMemoryToolStripMenuItem.Checked = False
            MsgBox("XP Mode has been disabled")
        Else
            XPModeForceUpdateMemoryToolStripMenuItem.Checked = True
            UseXPmode = True
            MsgBox("XP Mode fix has been applied.")
        End If
        Dim TotalRam As Integer = Nothing
        Dim workingoutram As Integer = Nothing
        Dim workingoutuseram As Integer = Nothing
        TotalRam = My.Computer.Info.TotalPhysicalMemory / 1024
        TotalRam = TotalRam / 1024
        workingoutram = My.Computer.Info.AvailablePhysicalMemory / 1024
        workingoutram = workingoutram / 1024

        TotalRam = TotalRam / 1024
        workingoutram = workingoutram / 1024
        ' This takes the total, so the "Curuse" box shows the same number as "Max".
        workingoutuseram = TotalRam
        freerambar.Maximum = TotalRam

        freerambar.Value = (TotalRam - workingoutram)
        MsgBox("FreeRAMbar based application: Current Values:" & Environment.NewLine & "Max: " & freerambar.Maximum & Environment.NewLine & "Min: " & freerambar.Minimum & Environment.NewLine & "Current: " & freerambar.Value.ToString)
        MsgBox("Max detected @ " & TotalRam)
        MsgBox("WorkingOut detected @ " & workingoutram)
        MsgBox("Curuse detected @ " & workingoutuseram)

    End Sub

    Private Sub AlwaysOnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlwaysOnTopToolStripMenuItem.Click
        If AlwaysOnTopToolStripMenuItem.Checked = True Then
            Me.TopMost = False
            AlwaysOnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            AlwaysOnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub tasklistz_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try

            ' Failures here are ignored so that closing is never blocked.
            thread.Suspend()
            frb.Stop()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub UoProc_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UoProc.CellDoubleClick
        Debug.WriteLine("[tasklistz] Detected action, waiting for taskzchooseact")
        Dim cd As New taskzchooseact
        cd.Tag = UoProc.CurrentCell.Value
        cd.Show()
    End Sub

    Private Sub UpdateUserProcessizSystemFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateUserProcessizSystemFileToolStripMenuItem.Click
        Try

            ' The old file is deleted and then replaced with the embedded resource. A failed
            ' delete is ignored, but a failed write is reported. SysProcFound is only set at
            ' startup, so a file created here is used only after taskzinit runs again.
            If My.Computer.FileSystem.FileExists(instdir & "\CGSYSPROC.gui") = True Then
                Try
                    My.Computer.FileSystem.DeleteFile(instdir & "\CGSYSPROC.gui")
                Catch ex As Exception

                End Try
            Else

            End If
            My.Computer.FileSystem.WriteAllText(instdir & "\CGSYSPROC.gui", My.Resources.CGSYSPROC, False)
            MsgBox("Update complete. Please reload task manager for changes to take effect.", MsgBoxStyle.Information)
        Catch ex As Exception
            unsignedAppCrashLog = ex.Message
            unsignedCrash()
            MsgBox("Failed to update UserProcessiz file. It might be in use.", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub AdvancedOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedOptionsToolStripMenuItem.Click

    End Sub

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

    End Sub

    Private Sub sset_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sset.Tick
        ' Polled by the sset timer: TabPage2 gets a fixed 580 by 615 size, and every other tab
        ' uses the form's maximum size.
        If TabControl1.SelectedTab Is TabPage2 Then
            Me.Size = New Size(500 + 80, 535 + 80)
        Else
            Me.Size = Me.MaximumSize
        End If
    End Sub

    ''' <summary>
    ''' Tag acts as a step counter that cycles 0, 1, 2, 3. Steps 0 to 2 each set a title, and step 3
    ''' leaves the current title and resets to 0. Tag must start as a number for the comparisons and
    ''' the addition to work.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Timer1.Tag = 0 Then
            Me.Text = "TaskzList V3 Unrel Dev"
        ElseIf Timer1.Tag = 1 Then
            Me.Text = "Task Manager"
        ElseIf Timer1.Tag = 2 Then
            Me.Text = "Task Manager - CoreGUI\int\devz\TaskzListv3"
        Else

        End If
        If Timer1.Tag = 3 Then
            Timer1.Tag = 0
        Else
            Timer1.Tag = Timer1.Tag + 1
        End If
    End Sub
End Class
