' Builds the employee form's in-memory tables and grids, and applies one field change to every
' employee ticked in the results grid. InitializeDataTables creates the search-result, lookup,
' earnings, deduction and history tables, and fills the earnings and deduction heads from the
' pay-variable master. In MOD mode, a left click on the results grid arms a context menu whose
' items tick or untick the selected rows, or open the lookup panel for one field. Each lookup
' handler records its kind in _lookupType and clears _updateCode and InputTextBox. OkButton then
' picks an UPDATE prefix from _lookupType and hands it to ExecuteBulkUpdate, which sends one
' statement per ticked row and reloads the form. _formMode gates most handlers: ADD and MOD allow
' editing, while MOD, DEL and FIND allow searching and opening a single employee.
Partial Public Class EmployeeForm
    Inherits Form

    ''' <summary>
    ''' _lookupType selects the branch in ApplyBulkUpdate: DEPT, BRAN, SHIFT, DESG, REGN or CALC.
    ''' </summary>
    Dim _lookupType As String

    ''' <summary>
    ''' Creates the form's tables and binds them to their grids. The earnings and deduction tables
    ''' get one row per pay head, with the amounts starting at zero.
    ''' </summary>
    Private Sub InitializeDataTables()
        _employeeTable = New DataTable("EmployeeMas")
        ' FSel must stay the first column. CheckSelectedRows and UncheckSelectedRows write to
        ' Cells(0), and ExecuteBulkUpdate selects rows on FSel, so moving this column breaks both.
        _employeeTable.Columns.Add(New DataColumn("FSel", GetType(Boolean)))
        _employeeTable.Columns.Add(New DataColumn("FUserId", GetType(Single)))
        _employeeTable.Columns.Add(New DataColumn("FEnrl", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FEmpName", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FBrn", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FDept", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FDesg", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FCadre", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FShift", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FCatgName", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FAttCalc", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FOtElig", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FOtMin", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FBrkTm", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FBrkDedu", GetType(String)))
        _employeeTable.Columns.Add(New DataColumn("FWork", GetType(String)))
        ' FEmpCd is the key that OnFindGridClick reads for the employee to open and that
        ' ExecuteBulkUpdate puts in each WHERE clause.
        _employeeTable.Columns.Add(New DataColumn("FEmpCd", GetType(String)))

        ResultsGrid.DataSource = _employeeTable
        ResultsGrid.Refresh()
        ' Freezing a DataGridView column also freezes every column to its left, so the tick box
        ' and the user id stay visible while scrolling sideways.
        ResultsGrid.Columns(1).Frozen = True
        _updateTable = New DataTable("Update")
        _updateTable.Columns.Add(New DataColumn("UpdName", GetType(String)))
        _updateTable.Columns.Add(New DataColumn("UpdCode", GetType(String)))
        ItemsGrid.DataSource = _updateTable
        ItemsGrid.Refresh()
        ItemsGrid.Refresh()

        'Earnings

        _earningsTable = New DataTable
        _earningsTable.Columns.Add(New DataColumn("Sno1", GetType(Single)))
        _earningsTable.Columns.Add(New DataColumn("EarnHead", GetType(String)))
        _earningsTable.Columns.Add(New DataColumn("EarnCode", GetType(String)))
        _earningsTable.Columns.Add(New DataColumn("EarnPer", GetType(Single)))
        _earningsTable.Columns.Add(New DataColumn("EarnAmt", GetType(Single)))
        _earningsTable.Columns.Add(New DataColumn("EarnType", GetType(String)))
        _earningsTable.Columns.Add(New DataColumn("ET", GetType(String)))
        _earningsTable.Columns.Add(New DataColumn("SalOth", GetType(String)))
        LinesGrid.DataSource = _earningsTable
        LinesGrid.Refresh()
        ' Long head names wrap inside the cell. The AutoResizeRows call after the fill loop then
        ' grows each row to fit the wrapped text.
        LinesGrid.Columns("EarnHead").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        LinesGrid.Refresh()

        ' Earnings heads come from PrVarMas rows with cVarType 'E', leaving out earn type 'D', in
        ' sequence order.
        _commandText = "select cVarCode, cVarName, nSeqNo, cEarnType, cSalOther from BbPAGen..PrVarMas where cVarType = 'E' and cEarnType <> 'D' "
        ' When an existing record is being edited rather than a new one added, head E003 is also
        ' left out. The order-by clause is appended only after this optional filter, so the SQL
        ' stays valid in both cases.
        If Not _isNewRecord Then : _commandText = _commandText & " and cVarCode <> 'E003' " : End If
        _commandText = _commandText & "order by nSeqNo "
        Dim dst_Earn As New DataSet
        _dbConnection.Fill(dst_Earn, _commandText)
        For Each dr_Allow As DataRow In dst_Earn.Tables(0).Rows
            _currentRow = _earningsTable.NewRow
            _currentRow.Item("Sno1") = dr_Allow.Item("nSeqNo")
            _currentRow.Item("EarnHead") = dr_Allow.Item("cVarName").ToString.Trim
            _currentRow.Item("EarnCode") = dr_Allow.Item("cVarCode")
            ' EarnType is a display label: cSalOther, a dash, then a word for the earn type. For
            ' example, cSalOther "X" with cEarnType "B" gives "X-Fix", and any code other than A
            ' to D falls through to "Perf".
            If dr_Allow.Item("cEarnType") = "A" Then
                _currentRow.Item("EarnType") = dr_Allow.Item("cSalOther") & "-" & "Atten"
            ElseIf dr_Allow.Item("cEarnType") = "B" Then
                _currentRow.Item("EarnType") = dr_Allow.Item("cSalOther") & "-" & "Fix"
            ElseIf dr_Allow.Item("cEarnType") = "C" Then
                _currentRow.Item("EarnType") = dr_Allow.Item("cSalOther") & "-" & "Boost"
            ElseIf dr_Allow.Item("cEarnType") = "D" Then
                _currentRow.Item("EarnType") = dr_Allow.Item("cSalOther") & "-" & "Chg"
            Else
                _currentRow.Item("EarnType") = dr_Allow.Item("cSalOther") & "-" & "Perf"
            End If
            ' ET and SalOth keep the raw codes next to the label, so the codes can be read back
            ' without parsing EarnType.
            _currentRow.Item("ET") = dr_Allow.Item("cEarnType")
            _currentRow.Item("SalOth") = dr_Allow.Item("cSalOther")
            _currentRow.Item("EarnPer") = 0
            _currentRow.Item("EarnAmt") = 0
            _earningsTable.Rows.Add(_currentRow)
        Next
        LinesGrid.AutoResizeRows()
        LinesGrid.Refresh()

        'Deduction

        _deductionsTable = New DataTable
        _deductionsTable.Columns.Add(New DataColumn("Sno2", GetType(Single)))
        _deductionsTable.Columns.Add(New DataColumn("DeduHead", GetType(String)))
        _deductionsTable.Columns.Add(New DataColumn("DeduCode", GetType(String)))
        _deductionsTable.Columns.Add(New DataColumn("DeduAmt", GetType(Single)))
        _deductionsTable.Columns.Add(New DataColumn("DeduType", GetType(String)))
        _deductionsTable.Columns.Add(New DataColumn("DT", GetType(String)))
        SummaryGrid.DataSource = _deductionsTable
        SummaryGrid.Refresh()
        SummaryGrid.Columns("DeduHead").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        SummaryGrid.AutoResizeRows()
        SummaryGrid.Refresh()

        ' Deduction heads are limited to types A and D and leave out D001 and D003. Their rows are
        ' added with amount zero and shown in SummaryGrid.
        _commandText = "select cVarCode, cVarName, nSeqNo, cDeduType from BbPAGen..PrVarMas where cVarType = 'D' and cDeduType in ('A','D') and cVarCode not in ('D001','D003') order by nSeqNo "
        Dim dst_Dedu As New DataSet
        _dbConnection.Fill(dst_Dedu, _commandText)
        For Each dr_Dedu1 As DataRow In dst_Dedu.Tables(0).Rows
            _currentRow = _deductionsTable.NewRow
            _currentRow.Item("Sno2") = dr_Dedu1.Item("nSeqNo")
            _currentRow.Item("DeduHead") = dr_Dedu1.Item("cVarName").ToString.Trim
            _currentRow.Item("DeduCode") = dr_Dedu1.Item("cVarCode")
            ' DeduType turns the one-letter code into a short label, for example "A" into "%" and
            ' "D" into "Fix". DT keeps the raw letter.
            If dr_Dedu1.Item("cDeduType") = "A" Then
                _currentRow.Item("DeduType") = "%"
            ElseIf dr_Dedu1.Item("cDeduType") = "B" Then
                _currentRow.Item("DeduType") = "Adv"
            ElseIf dr_Dedu1.Item("cDeduType") = "C" Then
                _currentRow.Item("DeduType") = "Bank"
            ElseIf dr_Dedu1.Item("cDeduType") = "D" Then
                _currentRow.Item("DeduType") = "Fix"
            Else
                _currentRow.Item("DeduType") = "Chg"
            End If
            _currentRow.Item("DT") = dr_Dedu1.Item("cDeduType")
            _currentRow.Item("DeduAmt") = 0
            _deductionsTable.Rows.Add(_currentRow)
        Next

        ' The history table holds paired previous and current values for rate, designation,
        ' department and category. This method only binds it empty to EmployeeGrid.
        _historyTable = New DataTable
        _historyTable.Columns.Add(New DataColumn("HDocNo", GetType(Single)))
        _historyTable.Columns.Add(New DataColumn("HEffFr", GetType(String)))
        _historyTable.Columns.Add(New DataColumn("HPrRate", GetType(Single)))
        _historyTable.Columns.Add(New DataColumn("HIncr", GetType(Single)))
        _historyTable.Columns.Add(New DataColumn("HCrRate", GetType(Single)))
        _historyTable.Columns.Add(New DataColumn("HOther", GetType(Single)))
        _historyTable.Columns.Add(New DataColumn("HPrDesg", GetType(String)))
        _historyTable.Columns.Add(New DataColumn("HCrDesg", GetType(String)))
        _historyTable.Columns.Add(New DataColumn("HPrDept", GetType(String)))
        _historyTable.Columns.Add(New DataColumn("HCrDept", GetType(String)))
        _historyTable.Columns.Add(New DataColumn("HPrCatg", GetType(String)))
        _historyTable.Columns.Add(New DataColumn("HCrCatg", GetType(String)))
        EmployeeGrid.DataSource = _historyTable
        EmployeeGrid.Refresh()
        EmployeeGrid.Refresh()

        _attendanceTable = New DataTable

    End Sub

    ''' <summary>
    ''' Runs each time the email box gets focus and sets ReadOnly through late binding on whichever
    ''' control raised the event. The box is editable only in ADD or MOD mode.
    ''' </summary>
    Private Sub ApplyReadOnlyState(ByVal sender As System.Object, ByVal s As EventArgs) Handles EmailInput.GotFocus
        If _formMode = "ADD" Or _formMode = "MOD" Then
            sender.readonly = False
        Else : sender.readonly = True : End If
    End Sub

    Private Sub SendTabOnEnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SummaryInput.KeyDown, DetailsInput.KeyDown, ContactInput.KeyDown, CommentInput.KeyDown _
                                                                                                    , ExtraInput.KeyDown, OptionalInput.KeyDown, ReferenceCodeInput.KeyDown, EmailInput.KeyDown
        ' Enter moves focus to the next control in tab order, so the user can step through the
        ' fields with the Enter key.
        If e.KeyCode = Keys.Enter Then : System.Windows.Forms.SendKeys.Send("{TAB}") : End If
    End Sub

    Private Sub SendTabOnEnterKeyAlt(sender As System.Object, e As KeyEventArgs) Handles TotalCodeInput.KeyDown, SearchTextBox3.KeyDown, _shiftGroupTextBox.KeyDown, AddressTextBox.KeyDown, LimitTextBox.KeyDown _
                                                                            , CodeTextBox2.KeyDown, ReferenceTextBox.KeyDown, RemarksTextBox.KeyDown, NotesTextBox.KeyDown, DiscountTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then : System.Windows.Forms.SendKeys.Send("{TAB}") : End If
    End Sub

    Private Sub SendTabOnEnterKeyOther(sender As System.Object, e As KeyEventArgs) Handles TaxTextBox.KeyDown, SearchTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then : System.Windows.Forms.SendKeys.Send("{TAB}") : End If
    End Sub


    ''' <summary>
    ''' Re-runs the employee filter on each change of the search text, but only in the modes where
    ''' the find grid is in use.
    ''' </summary>
    Private Sub FilterByFindName(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchTextBox2.TextChanged
        If _formMode = "MOD" Or _formMode = "DEL" Or _formMode = "FIND" Then
            ApplyEmployeeFilter()
        End If
    End Sub

    Private Sub FilterByFindCode(sender As System.Object, e As System.EventArgs) Handles FilterTextBox2.TextChanged
        If _formMode = "MOD" Or _formMode = "DEL" Or _formMode = "FIND" Then
            ApplyEmployeeFilter()
        End If
    End Sub

    Private Sub OnFindGridClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ResultsGrid.CellMouseClick
        ' Only a left click arms the context menu. ClearContextMenuOnClose removes it again, so a
        ' right click shows a menu only after a left click has set it up.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If _formMode = "MOD" Then
                ' If the first and last selected cells lie on different rows, several employees
                ' are selected. No single employee can then be opened, so Open is disabled and
                ' _employeeCode is cleared.
                If ResultsGrid.SelectedCells(0).RowIndex <> ResultsGrid.SelectedCells(ResultsGrid.SelectedCells.Count - 1).RowIndex Then
                    OpenMenuItem.Enabled = False
                    ResultsGrid.ContextMenuStrip = GridContextMenu2
                    _employeeCode = ""
                Else
                    _employeeCode = ResultsGrid.CurrentRow.Cells("FEmpCd").Value.ToString.Trim
                    OpenMenuItem.Enabled = True
                    ResultsGrid.ContextMenuStrip = GridContextMenu2
                End If
                ' In MOD mode the bulk actions are enabled: tick, untick, and the department,
                ' designation, branch, shift and resignation lookups.
                SaveMenuItem.Enabled = True : ExportMenuItem2.Enabled = True : PrintMenuItem2.Enabled = True : CloseMenuItem.Enabled = True : HelpMenuItem.Enabled = True : AboutMenuItem.Enabled = True : ExitMenuItem.Enabled = True : SaveMenuItem2.Enabled = True
            ElseIf _formMode = "DEL" Or _formMode = "FIND" Then
                OpenMenuItem.Enabled = True
                SaveMenuItem.Enabled = False : ExportMenuItem2.Enabled = False : PrintMenuItem2.Enabled = False : CloseMenuItem.Enabled = False : HelpMenuItem.Enabled = False : AboutMenuItem.Enabled = False : ExitMenuItem.Enabled = False : SaveMenuItem2.Enabled = False
                _employeeCode = ResultsGrid.CurrentRow.Cells("FEmpCd").Value.ToString.Trim
                ResultsGrid.ContextMenuStrip = GridContextMenu2
            End If
        End If
    End Sub

    Private Sub SetShowResigned(sender As System.Object, e As System.EventArgs) Handles AgreeCheckBox.Click
        ' _showResigned is "Y" when the box is ticked and "N" otherwise.
        If AgreeCheckBox.Checked Then : _showResigned = "Y" : Else : _showResigned = "N" : End If
    End Sub

    ''' <summary>
    ''' Detaching the menu after it closes means a later right click shows nothing until a left
    ''' click arms it again.
    ''' </summary>
    Private Sub ClearContextMenuOnClose(sender As System.Object, e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles GridContextMenu2.Closed
        ResultsGrid.ContextMenuStrip = Nothing
    End Sub
    ''' <summary>
    ''' Hides the find panel and loads the employee picked by the last left click. In a multi-row
    ''' selection _employeeCode is empty, but Open is disabled in that case.
    ''' </summary>
    Private Sub ViewSelectedEmployee(sender As System.Object, e As System.EventArgs) Handles OpenMenuItem.Click
        If _formMode = "MOD" Or _formMode = "DEL" Or _formMode = "FIND" Then
            FindPanel.Visible = False
            LoadEmployee(_employeeCode.Trim) : AgreeCheckBox.Enabled = True : TotalInput.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Ticks FSel on every row between the two ends of the selection. Rows are included if they
    ''' fall between the ends, even when the user did not select them.
    ''' </summary>
    Private Sub CheckSelectedRows(sender As System.Object, e As System.EventArgs) Handles SaveMenuItem.Click
        If _formMode = "MOD" Then
            If ResultsGrid.SelectedCells(0).RowIndex < ResultsGrid.SelectedCells(ResultsGrid.SelectedCells.Count - 1).RowIndex Then
                _firstSelectedRow = ResultsGrid.SelectedCells(0).RowIndex
                _lastSelectedRow = ResultsGrid.SelectedCells(ResultsGrid.SelectedCells.Count - 1).RowIndex
            Else
                _lastSelectedRow = ResultsGrid.SelectedCells(0).RowIndex
                _firstSelectedRow = ResultsGrid.SelectedCells(ResultsGrid.SelectedCells.Count - 1).RowIndex
            End If
            ' SelectedCells lists cells in the order they were selected, so the two ends can come
            ' in either order. The swap above puts the lower row index in _firstSelectedRow so this
            ' loop runs upward. For example, dragging from row 7 up to row 3 still ticks rows 3 to
            ' 7. A single row gives equal bounds and ticks just that row.
            For i As Integer = _firstSelectedRow To _lastSelectedRow
                ResultsGrid.Rows(i).Cells(0).Value = True
            Next
        End If
    End Sub

    Private Sub UncheckSelectedRows(sender As System.Object, e As System.EventArgs) Handles ExportMenuItem2.Click
        If _formMode = "MOD" Then
            ' Uses the same low-to-high ordering of the selection ends as the tick handler, but
            ' clears FSel on each row instead.
            If ResultsGrid.SelectedCells(0).RowIndex < ResultsGrid.SelectedCells(ResultsGrid.SelectedCells.Count - 1).RowIndex Then
                _firstSelectedRow = ResultsGrid.SelectedCells(0).RowIndex
                _lastSelectedRow = ResultsGrid.SelectedCells(ResultsGrid.SelectedCells.Count - 1).RowIndex
            Else
                _lastSelectedRow = ResultsGrid.SelectedCells(0).RowIndex
                _firstSelectedRow = ResultsGrid.SelectedCells(ResultsGrid.SelectedCells.Count - 1).RowIndex
            End If
            For i As Integer = _firstSelectedRow To _lastSelectedRow
                ResultsGrid.Rows(i).Cells(0).Value = False
            Next
        End If
    End Sub

    Private Sub LoadDepartmentLookup(sender As System.Object, e As System.EventArgs) Handles PrintMenuItem2.Click
        ' Every lookup starts by recording its kind for ApplyBulkUpdate and by clearing
        ' _updateCode and InputTextBox, so a value chosen in an earlier lookup cannot carry over
        ' into this update.
        _lookupType = "DEPT" : _updateCode = "" : InputTextBox.Text = "" : ItemsGrid.Visible = False : FooterPanel2.Visible = True : ProgressLabel.Text = "Department"
        ItemsGrid.Columns("UpdName").HeaderText = "Department"

        ' The shared lookup table is emptied before the refill, so names from a previous lookup do
        ' not mix with the departments.
        _updateTable.Clear()
        _commandText = "Select * from BbPAGen..PrDeptMas order by cDeptName "
        Dim Ds_Dept As DataSet
        Dim dr_Emp As DataRow
        Ds_Dept = New DataSet
        _dbConnection.Fill(Ds_Dept, _commandText)
        For Each dr_Emp In Ds_Dept.Tables(0).Rows
            _currentRow2 = _updateTable.NewRow
            _currentRow2("UpdName") = dr_Emp.Item("cDeptName")
            _currentRow2("UpdCode") = dr_Emp.Item("cDeptCode")
            _updateTable.Rows.Add(_currentRow2)
        Next
    End Sub

    ''' <summary>
    ''' updateSql must end with the opening quote of the cEmpCode literal. Each ticked row's trimmed
    ''' code, with single quotes doubled, is appended along with a closing quote. For example, a
    ''' prefix ending in "where cEmpCode = '" and code E01 give "... where cEmpCode = 'E01'".
    ''' </summary>
    Private Sub ExecuteBulkUpdate(updateSql As String)
        _matchedRows = _employeeTable.Select("FSel")
        ' With no row ticked, nothing is sent and the user is told to select at least one
        ' employee. The panel is hidden in both outcomes.
        If _matchedRows.Length > 0 Then
            For Each matchedRow As DataRow In _matchedRows
                _dbConnection.Execute(updateSql & matchedRow("FEmpCd").ToString.Trim.Replace("'", "''") & "'")
            Next
            ' After every ticked row has been sent, the form is reloaded so the grids show the new
            ' values.
            MessageBox.Show("Successfull Updated...") : FooterPanel2.Visible = False : ReloadForm()
        Else : MessageBox.Show("Should be select Mimimum One Employee...") : FooterPanel2.Visible = False : End If
    End Sub

    ''' <summary>
    ''' DEPT, BRAN, SHIFT and CALC write the code held in _updateCode. DESG and REGN write the free
    ''' text from InputTextBox instead. Every branch refuses to run when its value is blank, and the
    ''' other _lookupType values do nothing.
    ''' </summary>
    Private Sub ApplyBulkUpdate(sender As System.Object, e As System.EventArgs) Handles OkButton.Click
        If _lookupType = "DEPT" Then
            If _updateCode.Trim <> "" Then
                ExecuteBulkUpdate("update BbPAGen..PrEmpMas set cDeptCode = '" & _updateCode.Replace("'", "''") & "' where cEmpCode = '")
            Else : MessageBox.Show("Should be Select Department...") : End If
        ElseIf _lookupType = "BRAN" Then
            If _updateCode.Trim <> "" Then
                ExecuteBulkUpdate("update BbPAGen..PrEmpMas set cBranCode = '" & _updateCode.Replace("'", "''") & "' where cEmpCode = '")
            Else : MessageBox.Show("Should be Select Branch...") : End If
        ElseIf _lookupType = "SHIFT" Then
            If _updateCode.Trim <> "" Then
                ExecuteBulkUpdate("update BbPAGen..PrEmpMas set cGenCode = '" & _updateCode.Replace("'", "''") & "' where cEmpCode = '")
            Else : MessageBox.Show("Should be Select Shift Group...") : End If
        ElseIf _lookupType = "DESG" Then
            If InputTextBox.Text.Trim <> "" Then
                ExecuteBulkUpdate("update BbPAGen..PrEmpMas set cDesgName = '" & InputTextBox.Text.Replace("'", "''") & "' where cEmpCode = '")
            Else : MessageBox.Show("Should be Enter Designation...") : End If
        ElseIf _lookupType = "REGN" Then
            If InputTextBox.Text <> "" Then
                ' Resignation needs an extra Yes confirmation. It then sets bWorking to 0 and
                ' stores the reason for every ticked employee.
                If MessageBox.Show("Think Twise, Do You Update the Bulk Posting for Resignation...", "BBHRMS", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    ExecuteBulkUpdate("update BbPAGen..PrEmpMas set bWorking = 0, cReason = '" & InputTextBox.Text.Replace("'", "''") & "' where cEmpCode = '")
                End If
            Else : MessageBox.Show("Should be Enter Resignation Reason...") : End If
        ElseIf _lookupType = "CALC" Then
            If _updateCode.Trim <> "" Then
                ' _attnFlag is cleared before the attendance-calculation source is written to the
                ' ticked employees.
                _attnFlag = False : ExecuteBulkUpdate("update BbPAGen..PrEmpMas set cAttnFrom = '" & _updateCode.Replace("'", "''") & "' where cEmpCode = '")
            Else : MessageBox.Show("Should be Select Attendance Calculate Type...") : End If
        End If
    End Sub

    Private Sub HideLookupPanel(sender As System.Object, e As System.EventArgs) Handles CancelButton.Click
        FooterPanel2.Visible = False
    End Sub

    ''' <summary>
    ''' Works the same way as the department lookup, but loads names and codes from the branch
    ''' master.
    ''' </summary>
    Private Sub LoadBranchLookup(sender As System.Object, e As System.EventArgs) Handles HelpMenuItem.Click
        _lookupType = "BRAN" : _updateCode = "" : InputTextBox.Text = "" : ItemsGrid.Visible = False : FooterPanel2.Visible = True : ProgressLabel.Text = "Branch"
        ItemsGrid.Columns("UpdName").HeaderText = "Branch"
        _updateTable.Clear()
        _commandText = "Select * from BbPAGen..PrBranMas order by cBranName "
        Dim Ds_Dept As DataSet
        Dim dr_Emp As DataRow
        Ds_Dept = New DataSet
        _dbConnection.Fill(Ds_Dept, _commandText)
        For Each dr_Emp In Ds_Dept.Tables(0).Rows
            _currentRow2 = _updateTable.NewRow
            _currentRow2("UpdName") = dr_Emp.Item("cBranName")
            _currentRow2("UpdCode") = dr_Emp.Item("cBranCode")
            _updateTable.Rows.Add(_currentRow2)
        Next
    End Sub

    Private Sub LoadShiftLookup(sender As System.Object, e As System.EventArgs) Handles AboutMenuItem.Click
        _lookupType = "SHIFT" : _updateCode = "" : InputTextBox.Text = "" : ItemsGrid.Visible = False : FooterPanel2.Visible = True : ProgressLabel.Text = "Shift Group"
        ItemsGrid.Columns("UpdName").HeaderText = "Shift Group"
        _updateTable.Clear()
        ' Only shift codes whose last character is 'A' are offered as shift groups.
        _commandText = "Select cShift, cShiftName from BbAtten..PrShiftMas where right(cShift,1) = 'A' order by cShiftName "

        Dim Ds_Dept As DataSet
        Dim dr_Emp As DataRow
        Ds_Dept = New DataSet
        _dbConnection.Fill(Ds_Dept, _commandText)
        For Each dr_Emp In Ds_Dept.Tables(0).Rows
            _currentRow2 = _updateTable.NewRow
            _currentRow2("UpdName") = dr_Emp.Item("cShiftName")
            _currentRow2("UpdCode") = dr_Emp.Item("cShift")
            _updateTable.Rows.Add(_currentRow2)
        Next
    End Sub

    ''' <summary>
    ''' Designation and resignation use typed text, so nothing is loaded into the lookup table. The
    ''' table is only emptied and the input box cleared.
    ''' </summary>
    Private Sub SetDesignationMode(sender As System.Object, e As System.EventArgs) Handles CloseMenuItem.Click
        _lookupType = "DESG" : _updateCode = "" : InputTextBox.Text = "" : ItemsGrid.Visible = False : FooterPanel2.Visible = True : ProgressLabel.Text = "Designation"
        _updateTable.Clear() : InputTextBox.Text = ""
    End Sub

    Private Sub SetResignationMode(sender As System.Object, e As System.EventArgs) Handles ExitMenuItem.Click
        _lookupType = "REGN" : _updateCode = "" : InputTextBox.Text = "" : ItemsGrid.Visible = False : FooterPanel2.Visible = True : ProgressLabel.Text = "Exit Reason"
        _updateTable.Clear() : InputTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' In ADD or MOD mode, a tree menu item gives both the department name, from its Text, and its
    ''' code, from its Tag. Each item must carry its code in Tag for the code to be read.
    ''' </summary>
    Private Sub SelectDepartment(sender As System.Object, e As ToolStripItemClickedEventArgs) Handles TreeContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            _departmentTextBox.Text = e.ClickedItem.Text.Trim
            _departmentCode = e.ClickedItem.Tag.ToString.Trim
        End If
    End Sub
End Class
