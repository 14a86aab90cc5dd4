Imports System.Management

Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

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


    ''' <summary>
    ''' Runs on every entry to the tab, so each step resets or overwrites what it shows rather than
    ''' adding to it.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter

        ' Bounds is the whole primary screen in pixels, including the taskbar, shown as for
        ' example "1920x1080".
        Dim nw As Integer = My.Computer.Screen.Bounds.Width
        Dim ny As Integer = My.Computer.Screen.Bounds.Height
        curres.Text = nw & "x" & ny
        GroupBox1.Text = "Current Primary Display Resolution on " & My.Computer.Screen.DeviceName.ToString
        Dim testWin8 As Integer
        Dim searcher As System.Management.ManagementObjectSearcher = _
            New System.Management.ManagementObjectSearcher("SELECT * FROM " & _
            "Win32_VideoController")
        Dim info As System.Management.ManagementBaseObject
        Dim disp As String = Nothing
        Dim thingstolookfor, currentitem As String
        Dim itemlist As String()
        ' Resetting the heading first keeps the adapter list from growing each time the tab is
        ' re-entered.
        disapt.Text = "Currently installed display adapters"

        For Each info In searcher.Get

            If disp = Nothing Then
                disp = info("name").ToString
            Else
                disp = disp & ", " & info("name").ToString
            End If


            disapt.Text = disapt.Text & Environment.NewLine & info("name").ToString
            ' One dot per adapter in the log marks progress.
            SettingsStarter.setlog.AppendText(Environment.NewLine & ".")


        Next
        searcher = New System.Management.ManagementObjectSearcher("SELECT * FROM " & _
            "Win32_OperatingSystem")

        Dim info2 As System.Management.ManagementBaseObject
        Dim os As String
        SettingsStarter.setlog.AppendText(Environment.NewLine & "Search for OSName String 'name'")
        SettingsStarter.setlog.AppendText(Environment.NewLine & "[>] OS Statistics")

        For Each info2 In searcher.Get
            os = info2("name").ToString
            ' The WMI Name holds the edition, then "|" and system paths; only the text before the
            ' first "|" is kept.
            os = os.Substring(0, os.IndexOf("|"))
            TextBox1.Text = os
        Next


        ' The trailing comma makes Split yield an empty last item, which the check below skips,
        ' since every string contains "".
        thingstolookfor = "2012,2012r2,2016,2019,Microsoft Windows Server Standard,"
        itemlist = thingstolookfor.Split(",")
        ' Cleared on each entry so a previous result cannot carry over.
        testWin8 = 0

        For Each currentitem In itemlist

            ' Contains is case-sensitive, so "Microsoft Windows Server 2019 Standard" matches
            ' through "2019".
            If currentitem <> "" AndAlso TextBox1.Text.Contains(currentitem) Then
                testWin8 = 1
            End If
        Next

        If testWin8 = 1 Then
            GroupBox6.Show()
            GroupBox5.Visible = False
        Else

            ' With the server options hidden, the other group is moved into their place.
            GroupBox5.Location = New System.Drawing.Point(128, 62)
            GroupBox5.Visible = True

        End If


    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Process.Start returns without waiting, so the catch only sees failures to start
            ' ipconfig, not a failed flush.
            Process.Start("ipconfig", "/flushdns")
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try

    End Sub


End Class
