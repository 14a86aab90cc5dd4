Imports System.Net.NetworkInformation

Public Class NetAdaptersTests
    Inherits WindowTest

    <Fact>
    Sub ListsTheLoopbackAdapterInTheOpacityOfSetup()
        ' 0.8 is written as first time setup writes it, and NetAdapters reads it back as its
        ' opacity.
        My.Computer.FileSystem.WriteAllText("c:\cgui\inf\f1ops.dll", (0.8).ToString, False)
        Dim na As New NetAdapters
        na.Show()
        ' Opacity is compared to two decimal places, since it may not hold 0.8 exactly.
        Assert.Equal(0.8, na.Opacity, 2)
        ' Single fails unless exactly one row names lo in its first cell.
        Dim loopback As DataGridViewRow = na.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value = "lo")
        Assert.Equal("Virtual Loopback Adapter", loopback.Cells(2).Value)
    End Sub

    <Fact>
    Sub EveryAdapterGetsItsRowAndOneWithoutAnAddressAnEmptyAddress()
        Dim na As New NetAdapters
        na.Show()
        ' Rows are keyed by adapter name, leaving out the grid's new row. Duplicate names would
        ' make ToDictionary throw.
        Dim rows As Dictionary(Of String, DataGridViewRow) = na.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToDictionary(Function(r) CStr(r.Cells(0).Value))
        For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces
            Assert.True(rows.ContainsKey(nic.Name), nic.Name)
            ' An adapter with no unicast address must show an empty sixth column.
            If nic.GetIPProperties.UnicastAddresses.Count = 0 Then Assert.Equal("", rows(nic.Name).Cells(5).FormattedValue)
        Next
    End Sub

    <Fact>
    Sub NetworkToolsStartIpconfigWithTheirSwitch()
        Dim na As New NetAdapters
        na.Show()
        For Each tool In {na.ToolStripMenuItem1, na.ToolStripMenuItem2, na.FlushDNSToolStripMenuItem, na.RegisterDNSToolStripMenuItem}
            tool.PerformClick()
        Next
        WaitFor(Function() StartedPrograms().Length = 4)
        Assert.Equal({"ipconfig /flushdns", "ipconfig /registerdns", "ipconfig /release", "ipconfig /renew"}, StartedPrograms())
    End Sub
End Class
