' Reports hardware and operating system details, and launches networking, power and other tools
' from a tabbed settings form. Entering the display tab fills in the screen resolution, lists the
' video adapters and reads the OS name through WMI, then picks which of two group boxes to show
' depending on whether that name looks like a server edition. Button groups share one handler
' through several Handles clauses, and each button's Tag carries the command-line switch that sets
' it apart. Progress lines for the display tab go to the log on SettingsStarter.
Imports System.Management

Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach handlers to these controls,
    ''' including those that serve several buttons at once.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pctype As System.Windows.Forms.Label
    Friend WithEvents PCSpecs As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label


    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter

        ' Gives the primary screen only, formatted as width x height, for example "1920x1080".
        curres.Text = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        GroupBox1.Text = "Current Primary Display Resolution on " & My.Computer.Screen.DeviceName
        ' Used as a 0/1 flag and set to 1 when any server marker is found in the OS name.
        Dim isServer As Integer
        Dim searcher As System.Management.ManagementObjectSearcher = _
            New System.Management.ManagementObjectSearcher("SELECT * FROM " & _
            "Win32_VideoController")
        Dim info As System.Management.ManagementBaseObject
        Dim thingstolookfor, currentitem As String
        Dim itemlist As String()
        ' Resets the heading on every visit to the tab, so adapter names from earlier visits do
        ' not pile up.
        disapt.Text = "Currently installed display adapters"

        For Each info In searcher.Get

            disapt.Text = disapt.Text & Environment.NewLine & info("name").ToString
            ' Each adapter writes one dot to the log, so the dots count the adapters found.
            SettingsStarter.setlog.AppendText(Environment.NewLine & ".")


        Next
        ' Reuses the same searcher variable for a second query.
        searcher = New System.Management.ManagementObjectSearcher("SELECT * FROM " & _
            "Win32_OperatingSystem")

        Dim info2 As System.Management.ManagementBaseObject
        Dim os As String
        SettingsStarter.setlog.AppendText(Environment.NewLine & "Search for OSName String 'name'")
        SettingsStarter.setlog.AppendText(Environment.NewLine & "[>] OS Statistics")

        For Each info2 In searcher.Get
            os = info2("name").ToString
            ' The WMI Name property joins the caption and other fields with "|", so only the text
            ' before the first bar is kept, for example "Microsoft Windows 10 Pro|C:\WINDOWS|..."
            ' becomes "Microsoft Windows 10 Pro".
            os = os.Substring(0, os.IndexOf("|"))
            ' If the query returns several instances, the last one's name is what stays in the
            ' box.
            TextBox1.Text = os
        Next


        ' The trailing comma makes Split produce a final empty item.
        thingstolookfor = "2012,2012r2,2016,2019,Microsoft Windows Server Standard,"
        itemlist = thingstolookfor.Split(",")
        isServer = 0

        For Each currentitem In itemlist

            ' The empty check matters because Contains("") is True for any string, so without it
            ' every system would count as a server.
            If currentitem <> "" AndAlso TextBox1.Text.Contains(currentitem) Then
                isServer = 1
            End If
        Next

        ' On a server, GroupBox6 is shown and GroupBox5 is hidden. Otherwise GroupBox5 is moved to
        ' (128, 62) and shown, and GroupBox6 keeps whatever visibility it already had.
        If isServer = 1 Then
            GroupBox6.Show()
            GroupBox5.Visible = False
        Else

            GroupBox5.Location = New System.Drawing.Point(128, 62)
            GroupBox5.Visible = True

        End If


    End Sub


    Private Sub IpconfigButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click, Button3.Click, Button22.Click, Button23.Click
        Try
            ' Flush DNS, Release IP, Renew IP and Register DNS each give their switch in the Tag.
            ' Process.Start returns without waiting, so the catch only sees failures to start
            ' ipconfig, not a failed command.
            Process.Start("ipconfig", sender.Tag)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Show on a default form instance that is already open leaves that same instance open rather
    ''' than making a second one.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        NetAdapters.Show()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        mnd.Show()
    End Sub

    ''' <summary>
    ''' An empty address gets no ping; Ping throws for an unknown address, which counts as no reply.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim replied As Boolean = False
        Try
            ' Ping returns True only when a reply arrives. If it throws, replied stays False and
            ' the message below reports no reply.
            If TextBox5.Text <> "" Then replied = My.Computer.Network.Ping(TextBox5.Text)
        Catch ex As Exception

        End Try
        If replied Then
            Label13.Text = "Reply from " & TextBox5.Text
        Else
            ' With an empty address, this reads "No reply from " with nothing after it.
            Label13.Text = "No reply from " & TextBox5.Text
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        taskzlistv3.Show()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        fmgrAppL.Show()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' With no file, OpenWithCGUI opens as the association editor.
        OpenWithCGUI.Show()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        CSv2.Show()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' The default instance, which Setupz2 and setupz3 reach.
        Setupz1.Show()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' The default instance, which FTS2 closes.
        FTS1.Show()
    End Sub

    ''' <summary>
    ''' Fills in this PC's maker, model and specifications, when the tab or its invitation is clicked.
    ''' </summary>
    Private Sub ShowPCSpecs(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click, TabPage5.Click
        ' The last returned instance decides the maker and model text.
        For Each info As ManagementBaseObject In New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem").Get
            pctype.Text = info("Manufacturer").ToString & " " & info("Model").ToString
        Next
        ' Stays Nothing when the query returns no rows, and concatenation then shows an empty
        ' processor name. On a machine with several processor instances, only the last name is
        ' kept.
        Dim processor As String = Nothing
        For Each info As ManagementBaseObject In New ManagementObjectSearcher("SELECT * FROM Win32_Processor").Get
            processor = info("name").ToString
        Next
        ' Logical processors comes from the runtime, while the processor name comes from WMI, so
        ' the two counts can describe different things on multi-core or multi-socket machines.
        PCSpecs.Text = "Computer name: " & My.Computer.Name & Environment.NewLine &
            "Operating system: " & My.Computer.Info.OSFullName & Environment.NewLine &
            "Processor: " & processor & Environment.NewLine &
            "Logical processors: " & Environment.ProcessorCount & Environment.NewLine &
            "Physical memory: " & Math.Round(My.Computer.Info.TotalPhysicalMemory / 1024 / 1024) & " MB"
    End Sub

    Private Sub PCSpecs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCSpecs.Click
        ' Ready to copy.
        PCSpecs.SelectAll()
    End Sub

    ''' <summary>
    ''' Log Off, Restart and Shut Down start shutdown with the switches in their Tag, only once the
    ''' user answers Yes.
    ''' </summary>
    Private Sub PowerButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click, Button30.Click, Button31.Click
        ' sender is late-bound, so the button's Text builds both the prompt and the title. A
        ' button labeled "Restart" asks "Are you sure you want to restart?".
        Dim presult As Integer = MsgBox("Are you sure you want to " & sender.Text.ToLower & "?", MsgBoxStyle.YesNo, sender.Text)
        ' MsgBox returns a MsgBoxResult, and its Yes value equals DialogResult.Yes, so the integer
        ' comparison holds.
        If presult = DialogResult.Yes Then
            Try
                ' Returns as soon as shutdown is started, so the catch only reports a failure to
                ' launch it, not a failure of the shutdown itself.
                Process.Start("shutdown", sender.Tag)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
