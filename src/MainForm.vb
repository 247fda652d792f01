''' <summary>
''' The program's main window: an MDI container whose menu opens the forms and whose toolbar acts
''' on the open employee master. The forms read ToolStripLabel1, ToolStripLabel3, MenuStrip and
''' ToolStrip late bound, so these stay Public.
''' </summary>
Public Class MainForm
    Inherits Form

    Public WithEvents MenuStrip As New System.Windows.Forms.MenuStrip
    Public WithEvents ToolStrip As New System.Windows.Forms.ToolStrip
    Public ToolStripLabel1 As New ToolStripLabel
    Public ToolStripLabel3 As New ToolStripLabel

    Public Sub New()
        Name = "MainForm"
        Text = "Payroll"
        IsMdiContainer = True
        WindowState = FormWindowState.Maximized
        Dim masters As New ToolStripMenuItem("Masters")
        masters.DropDownItems.Add("Employee Master", Nothing, Sub() OpenChild(New EmployeeForm))
        masters.DropDownItems.Add("Chăm Lo Đoàn Viên", Nothing, Sub() OpenChild(New EmployeeDataForm))
        masters.DropDownItems.Add("Exit", Nothing, Sub() Close())
        MenuStrip.Items.Add(masters)
        ' Save stays at index 7: the employee master enables ToolStrip.Items(7) in new mode.
        ToolStrip.Items.Add(ToolStripLabel1)
        AddCommand("New", Sub(f) f.EnterNewMode())
        AddCommand("Modify", Sub(f) f.EnterModifyMode())
        AddCommand("Delete", Sub(f) f.ShowBrowseMode())
        AddCommand("Find", Sub(f) f.ShowFindMode())
        AddCommand("Refresh", Sub(f) f.RefreshAll())
        ToolStrip.Items.Add(New ToolStripSeparator)
        AddCommand("Save", Sub(f) f.SaveEmployee())
        ToolStrip.Items.Add(New ToolStripSeparator)
        AddCommand("First", Sub(f) f.NavigateRecord("FIRST"))
        AddCommand("Previous", Sub(f) f.NavigateRecord("PREVIOUS"))
        AddCommand("Next", Sub(f) f.NavigateRecord("NEXT"))
        AddCommand("Last", Sub(f) f.NavigateRecord("LAST"))
        ToolStrip.Items.Add(ToolStripLabel3)
        Controls.Add(ToolStrip)
        Controls.Add(MenuStrip)
        MainMenuStrip = MenuStrip
    End Sub

    Private Sub AddCommand(ByVal caption As String, ByVal command As Action(Of EmployeeForm))
        ToolStrip.Items.Add(caption, Nothing,
            Sub()
                Dim employeeForm = TryCast(ActiveMdiChild, EmployeeForm)
                If employeeForm IsNot Nothing Then command(employeeForm)
            End Sub)
    End Sub

    Private Sub OpenChild(ByVal child As Form)
        child.MdiParent = Me
        child.Show()
    End Sub

End Class
