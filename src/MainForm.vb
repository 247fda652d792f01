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
        ShowContextMenuStrips(child)
        TakeKeyboardFocus()
    End Sub

    ''' <summary>
    ''' Under Mono a TextBox is made with its own edit menu, which a right-click shows in place of
    ''' the ContextMenuStrip that the designer gives the box. Dropping that menu lets the strip show.
    ''' </summary>
    Private Shared Sub ShowContextMenuStrips(ByVal parent As Control)
        For Each box As Control In parent.Controls
            If box.ContextMenuStrip IsNot Nothing Then box.ContextMenu = Nothing
            ShowContextMenuStrips(box)
        Next
    End Sub

    Private Declare Function XSetInputFocus Lib "libX11" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal revertTo As Integer, ByVal time As IntPtr) As Integer

    ''' <summary>
    ''' Under Mono, SendKeys gives its keys to the top-level window that holds the X input focus,
    ''' which hands them to its focused box. Without a window manager no window is given that focus
    ''' and the forms' SendKeys("{TAB}") is lost, so the main window takes it for the forms inside it.
    ''' </summary>
    Private Sub TakeKeyboardFocus()
        Dim x11 = Type.GetType("System.Windows.Forms.XplatUIX11, System.Windows.Forms")
        Dim display As IntPtr = If(x11 Is Nothing, IntPtr.Zero, x11.GetField("DisplayHandle", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing))
        If display <> IntPtr.Zero Then XSetInputFocus(display, Handle, 2, IntPtr.Zero)
    End Sub

End Class
