Imports System.IO
Imports System.Reflection

' The forms run on one UI thread: the test classes take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window on a fresh database, opens forms from its menu and answers
''' the message boxes and dialogs that they show, through the real dialogs.
''' </summary>
Public Module Harness

    ''' <summary>The texts of the message boxes answered so far, oldest first.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly _answers As New Queue(Of KeyValuePair(Of DialogResult, Action(Of Form)))
    Private WithEvents _timer As New Timer With {.Interval = 50}

    Public Function StartMainWindow() As MainForm
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Close()
        Next
        File.Delete(Path.Combine(Path.GetDirectoryName(GetType(MainForm).Assembly.Location), "payroll.db"))
        Messages.Clear() : _answers.Clear()
        Dim main As New MainForm
        main.Show()
        Application.DoEvents()
        _timer.Start()
        Return main
    End Function

    Public Function OpenFromMenu(ByVal main As MainForm, ByVal caption As String) As Form
        For Each top As ToolStripMenuItem In main.MenuStrip.Items
            For Each item As ToolStripItem In top.DropDownItems
                If item.Text = caption Then item.PerformClick()
            Next
        Next
        Application.DoEvents()
        Return main.ActiveMdiChild
    End Function

    ''' <summary>Runs a toolbar command of the main window as a click on its button.</summary>
    Public Sub Command(ByVal main As MainForm, ByVal caption As String)
        main.ToolStrip.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = caption).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>The next message boxes are answered with these buttons; any other gets OK.</summary>
    Public Sub Answer(ByVal ParamArray results() As DialogResult)
        For Each result In results
            _answers.Enqueue(New KeyValuePair(Of DialogResult, Action(Of Form))(result, Nothing))
        Next
    End Sub

    ''' <summary>The next dialog is first filled in, then answered with result.</summary>
    Public Sub AnswerAfter(ByVal fill As Action(Of Form), ByVal result As DialogResult)
        _answers.Enqueue(New KeyValuePair(Of DialogResult, Action(Of Form))(result, fill))
    End Sub

    Private Sub CloseDialog() Handles _timer.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open.Modal AndAlso TypeOf open IsNot MainForm Then
                Messages.Add(String.Join(" ", open.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & MessageText(open))
                Dim answer = If(_answers.Count > 0, _answers.Dequeue(), New KeyValuePair(Of DialogResult, Action(Of Form))(DialogResult.OK, Nothing))
                If answer.Value IsNot Nothing Then answer.Value.Invoke(open)
                ' In the program's own dialogs the button that gives the answer is clicked, so that
                ' its Click runs too; a file dialog's OK is its accept button, which takes the file.
                If open.GetType().Assembly Is GetType(MainForm).Assembly Then
                    AllControls(open).OfType(Of Button).First(Function(b) b.DialogResult = answer.Key).PerformClick()
                ElseIf answer.Key = DialogResult.OK AndAlso open.AcceptButton IsNot Nothing Then
                    open.AcceptButton.PerformClick()
                Else
                    open.DialogResult = answer.Key
                End If
            End If
        Next
    End Sub

    ''' <summary>Chooses an item of a right-click menu as a user does.</summary>
    Public Sub Pick(ByVal menu As ContextMenuStrip, ByVal text As String)
        Raise(menu, "OnItemClicked", New ToolStripItemClickedEventArgs(menu.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = text)))
    End Sub

    ''' <summary>
    ''' Presses a key on a control inside a message loop: under Mono the loop, not DoEvents, moves
    ''' the focus on a Tab that SendKeys sends.
    ''' </summary>
    Public Sub PressKey(ByVal target As Control, ByVal key As Keys)
        Dim loopContext As New ApplicationContext
        Dim press As New Timer With {.Interval = 1}
        AddHandler press.Tick,
            Sub()
                press.Stop()
                target.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {New KeyEventArgs(key)})
                loopContext.ExitThread()
            End Sub
        press.Start()
        Application.Run(loopContext)
    End Sub

    ''' <summary>Left-clicks a cell of a grid, as the mouse does.</summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, Optional ByVal column As Integer = 2)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(column, row))
        Raise(grid, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(column, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    ''' <summary>Double-clicks a cell of a grid through the grid's own mouse handling, as Mono runs it.</summary>
    Public Sub DoubleClickCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer)
        Dim cell = grid.GetCellDisplayRectangle(column, row, False)
        For Each clicks In {1, 2}
            Dim at As New MouseEventArgs(MouseButtons.Left, clicks, cell.X + 2, cell.Y + 2, 0)
            Raise(grid, "OnMouseDown", at)
            If clicks = 2 Then Raise(grid, "OnMouseDoubleClick", at)
            Raise(grid, "OnMouseUp", at)
        Next
    End Sub

    ''' <summary>Types a value into a grid cell and leaves it.</summary>
    Public Sub EditCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String, ByVal value As Object)
        grid.Rows(row).Cells(column).Value = value
        Raise(grid, "OnCellEndEdit", New DataGridViewCellEventArgs(grid.Columns(column).Index, row))
    End Sub

    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
        Application.DoEvents()
    End Sub

    ''' <summary>Reads the program's database.</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim data As New DataSet
        Call New PayrollConnection().Fill(data, sql, values)
        Return data.Tables(0)
    End Function

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Function MessageText(ByVal dialog As Form) As String
        Dim field = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, "", CStr(field.GetValue(dialog)))
    End Function

End Module
