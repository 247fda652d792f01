Public Class EmployeeFormTests

    <Fact>
    Public Sub OpeningTheEmployeeMasterLoadsItsLookupsFromTheDatabase()
        Dim main = StartMainWindow()
        Dim form As EmployeeForm = OpenFromMenu(main, "Employee Master")
        Assert.Equal("EMPLOYEE MAST", main.ToolStripLabel1.Text)
        Assert.Equal({"ACCOUNTS", "PRODUCTION", "STORES"}, form.TreeContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal("DP002", form.TreeContextMenu.Items(1).Tag)
        Assert.Equal({"HEAD OFFICE", "NORTH UNIT"}, form.ListContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"DAILY WORKER", "MONTHLY STAFF"}, form.NotifyContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"CASH", "CITY BANK", "STATE BANK"}, form.TabContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"GENERAL", "NIGHT"}, form.StatusContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"BASIC", "HOUSE RENT ALLOWANCE", "CONVEYANCE", "ATTENDANCE BOOST"}, form.LinesGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("EarnHead").Value))
        Assert.Equal({"PROFESSION TAX", "CANTEEN", "WELFARE FUND"}, form.SummaryGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("DeduHead").Value))
    End Sub

End Class
