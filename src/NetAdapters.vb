' Lists the network interfaces the system reports in a grid, one row per interface, showing its
' name, description, a readable type label, speed, operational status and an IPv4 address. On load
' the form applies an opacity setting and then calls reloadnetworkadapters. The status label click
' and each Timer1 tick call the same method, and two menu items only start or stop that timer.
' Each reload clears the grid and rebuilds it, so rows never pile up across refreshes. The other
' menu handlers start ipconfig with one switch and leave the grid as it is.
Imports System.Net.NetworkInformation

Public Class NetAdapters

    ''' <summary>
    ''' Fixes the window size controls and opacity before the first grid fill, so the grid already
    ''' holds data when the form appears.
    ''' </summary>
    Private Sub NetAdapters_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        'APPLY SETTINGS + THEMES'
        Try
            ' The file's text is converted implicitly to a Double for Opacity. If the file exists
            ' but its text does not convert, the exception lands in the empty Catch and the form
            ' keeps its current opacity; it does not fall back to Form1.appopacit.
            If My.Computer.FileSystem.FileExists("c:\cgui\inf\f1ops.dll") Then
                Me.Opacity = My.Computer.FileSystem.ReadAllText("c:\cgui\inf\f1ops.dll")
            Else
                Me.Opacity = Form1.appopacit
            End If
        Catch ex As Exception

        End Try

        '----SET TEXT----'
        Me.Text = "Installed Network Adapters"

        '---Load network info---'
        reloadnetworkadapters()
    End Sub

    ''' <summary>
    ''' Manual refresh that reruns the same full rebuild the timer uses.
    ''' </summary>
    Private Sub ToolStripStatusLabel1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripStatusLabel1.Click
        reloadnetworkadapters()
    End Sub

    Public Sub reloadnetworkadapters()
        Try
            ' The grid is emptied before anything else. If a later step throws, the rows already
            ' inserted stay and the grid shows only part of the list.
            DataGridView1.Rows.Clear()
            Debug.WriteLine("[NetAdapters] Cleared database. RNA in progress...")
            Dim nics As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
            Debug.WriteLine("[NetAdapters] Getting network interfaces...")
            For Each netInterface As NetworkInterface In nics
                Dim address As String = Nothing
                Debug.WriteLine("[NetAdapters] Detect NIC...")
                ' Speed is a Long in bits per second, implicitly turned into its digit string here
                ' so that it can be divided and labelled below.
                Dim nicspeed As String = netInterface.Speed
                Debug.WriteLine("[NetAdapters] Calculating speed...")
                ' VB converts the string to a Double, divides, and converts the result back to a
                ' string. For example, 100000000 becomes "100", 54000000 becomes "54" and 1500000
                ' becomes "1.5".
                nicspeed = nicspeed / 1000000
                nicspeed = nicspeed & " " & "Mbps"
                Debug.WriteLine("[NetAdapters] Parse speed.")
                ' Only these two exact values are rewritten as Gbps. 10000000000 stays "10000
                ' Mbps" and 2500000000 stays "2500 Mbps".
                If nicspeed = "1000 Mbps" Then
                    nicspeed = "1.0 Gbps"
                ElseIf nicspeed = "40000 Mbps" Then
                    nicspeed = "40.0 Gbps"
                End If
                Debug.WriteLine("[NetAdapters] Getting address...")
                Debug.WriteLine("[NetAdapters] Gathering IP information...")
                Dim ipc As UnicastIPAddressInformationCollection = netInterface.GetIPProperties.UnicastAddresses
                Debug.WriteLine("[NetAdapters] Checking for IPv6 addresses...")
                ' IPv6 entries are skipped, whatever their place in the list, and each other entry
                ' overwrites address, so the cell shows the last IPv4 address, not the first.
                For Each adr As UnicastIPAddressInformation In ipc
                    Debug.WriteLine("[NetAdapters] Checking adapter...")
                    If adr.Address.ToString.Contains(":") Then
                        GoTo skipparse
                    ElseIf adr.Address.ToString.Contains("::") Then
                        GoTo skipparse
                    ElseIf adr.Address.ToString.Contains("fe80") Then
                        GoTo skipparse
                    ElseIf adr.Address.ToString.Contains("fe80::5efe:") Then
                        GoTo skipparse
                    Else
                        address = adr.Address.ToString
                    End If
skipparse:
                Next
                ' An interface with no IPv4 address leaves address Nothing: its row gets an empty
                ' address.
                If address IsNot Nothing Then address = address.Replace("fe80::5efe:", Nothing)
                ' A negative Speed gives a string such as "-1E-06", and a tiny positive one such
                ' as 1 gives "1E-06". Both contain "-" and are shown as "0 Mbps".
                If nicspeed.Contains("-") Then
                    nicspeed = "0 Mbps"
                End If
                Debug.WriteLine("[NetAdapters] Building database...")
                ' Each row is inserted at the top with columns in this order: name, description,
                ' type label, speed, status, address. The sort at the end puts the rows back into
                ' name order. The GigabitEthernet type is checked first, before any description
                ' text.
                If netInterface.NetworkInterfaceType = NetworkInterfaceType.GigabitEthernet Then
                    Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Gigabit Ethernet", nicspeed, netInterface.OperationalStatus.ToString, address)
                Else
                    ' Description substrings are tested in this order and the first match wins.
                    ' Realtek is tested before the generic "Gigabit", and an Ethernet-type
                    ' interface whose description contains "VMware" gets the VMware label, not
                    ' "10/100 Ethernet".
                    If netInterface.Description.Contains("Realtek PCIe GBE Family Controller") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Gigabit Ethernet Adapter (Realtek)", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.Description.Contains("Microsoft Network Adapter Multiplexor Driver") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Microsoft Network Team Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.Description.Contains("ISATAP") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Virtual ISATAP/Tunnel Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.Description.Contains("IPoIB") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "IP over Infiniband Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.Description.Contains("Gigabit") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Gigabit Ethernet Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.Description.Contains("VirtualBox") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "VirtualBox Virtual Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.Description.Contains("VMware") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "VMware Virtual Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.Description.Contains("IBM USB Remote NDIS Network Device") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "IBM RAC Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.Description.Contains("Microsoft Hyper-V Network Adapter") Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Hyper-V Virtual Network Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.NetworkInterfaceType = NetworkInterfaceType.Ethernet Then
                        ' Interface-type tests are reached only when none of the description
                        ' substrings above matched.
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "10/100 Ethernet", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.NetworkInterfaceType = NetworkInterfaceType.Ethernet3Megabit Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "3Mbps Ethernet", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.NetworkInterfaceType = NetworkInterfaceType.FastEthernetFx Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "10/100 Ethernet over Fiber", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.NetworkInterfaceType = NetworkInterfaceType.FastEthernetT Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "10/100 Ethernet Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.NetworkInterfaceType = NetworkInterfaceType.Wireless80211 Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "802.11 WiFi Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.NetworkInterfaceType = NetworkInterfaceType.Fddi Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Fiber Network Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    ElseIf netInterface.NetworkInterfaceType = NetworkInterfaceType.Loopback Then
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Virtual Loopback Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    Else
                        ' Any interface whose type and description match none of the cases still
                        ' gets a row, so no interface is dropped from the grid.
                        Debug.WriteLine("[NetAdapters] Unknown adapter...")
                        Me.DataGridView1.Rows.Insert(0, netInterface.Name, netInterface.Description, "Unknown Network Adapter", nicspeed, netInterface.OperationalStatus.ToString, address)
                    End If
                End If
            Next netInterface
            ' Sorts ascending by the first column, the interface name, which undoes the reversed
            ' order that inserting at index 0 produces.
            Me.DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Catch ex As Exception
            ' Any failure during the rebuild opens a separate AppCrash window instead of
            ' propagating. Its Tag names this screen, and the exception message is appended to the
            ' window's existing text.
            Dim a As New AppCrash
            a.Tag = "Network Adapters"
            a.TextBox1.Text = a.TextBox1.Text & Environment.NewLine & "NetAdapters (Network Adapters) crashed whilst refreshing at " & ex.Message
            a.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Each tick repeats the full clear and rebuild. Timer1's interval is not set in this class.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        reloadnetworkadapters()
    End Sub

    Private Sub EnableEvery5SecondsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EnableEvery5SecondsToolStripMenuItem.Click
        ' Starts periodic refreshes. The grid keeps its current rows until the first tick.
        Me.Timer1.Start()
    End Sub

    Private Sub DisableDefaultToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DisableDefaultToolStripMenuItem.Click
        ' Stops periodic refreshes. The grid keeps whatever the last reload produced.
        Me.Timer1.Stop()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem1.Click
        Try
            ' Starts ipconfig and returns without waiting for it. Failures to start are swallowed,
            ' and the grid is not reloaded, so changed addresses appear only after the next manual
            ' or timed refresh.
            Process.Start("ipconfig", "/release")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem2.Click
        Try
            Process.Start("ipconfig", "/renew")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FlushDNSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FlushDNSToolStripMenuItem.Click
        Try
            Process.Start("ipconfig", "/flushdns")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RegisterDNSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RegisterDNSToolStripMenuItem.Click
        Try
            Process.Start("ipconfig", "/registerdns")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripSplitButton1.ButtonClick

    End Sub
End Class
