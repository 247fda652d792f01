' Switches the employee form between adding and modifying. EnterNewMode sets _formMode to "ADD",
' hides FindPanel and empties _employeeTable. It locks the lookup text boxes and opens the earning
' and deduction amount columns for editing. EnterModifyMode sets "MOD", shows FindPanel and
' reloads _employeeTable from the employee, department and branch masters for _divisionCode,
' turning stored codes into display text. Both set AgreeCheckBox from _showResigned and end by
' focusing SearchBox.
Partial Public Class EmployeeForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are declared WithEvents so that Handles clauses elsewhere in the class can bind
    ''' to their events.
    ''' </summary>
    Friend WithEvents EmployeeGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SelectAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EditModeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPanel2 As System.Windows.Forms.Panel
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents DeptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeptLabel As System.Windows.Forms.Label
    Friend WithEvents DesgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DesgLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
    Friend WithEvents FromDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents BranchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BranchLabel As System.Windows.Forms.Label
    Friend WithEvents CadreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CatgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShiftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OtMinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OtMinLabel As System.Windows.Forms.Label
    Friend WithEvents BreakTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BreakTimeLabel As System.Windows.Forms.Label
    Friend WithEvents BreakDeduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BreakDeduLabel As System.Windows.Forms.Label
    Friend WithEvents CardNoLabel As System.Windows.Forms.Label
    Friend WithEvents TickNoLabel As System.Windows.Forms.Label
    Friend WithEvents FingerLabel As System.Windows.Forms.Label
    Friend WithEvents AttnLabel As System.Windows.Forms.Label
    Friend WithEvents ToDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents FromDateLabel As System.Windows.Forms.Label
    Friend WithEvents ToDateLabel As System.Windows.Forms.Label
    Friend WithEvents WorkingLabel As System.Windows.Forms.Label
    Friend WithEvents OtEligLabel As System.Windows.Forms.Label
    Friend WithEvents LunchLabel As System.Windows.Forms.Label
    Friend WithEvents EarnLabel As System.Windows.Forms.Label
    Friend WithEvents DeduLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftInfoLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents TitleLabel3 As System.Windows.Forms.Label
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RowContextMenu2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem

    Public Sub EnterNewMode()
        _mainForm.ToolStripLabel3.Text = "NEW"
        _formMode = "ADD"
        ' AgreeCheckBox follows _showResigned, and only the exact value "Y" ticks it.
        If _showResigned = "Y" Then AgreeCheckBox.Checked = True Else AgreeCheckBox.Checked = False
        FindPanel.Visible = False
        SearchBox.ReadOnly = False
        ' Removes any rows that EnterModifyMode loaded, so new entry starts from an empty table
        ' before the grid is repainted.
        _employeeTable.Clear()
        ResultsGrid.Refresh()
        SearchBox.Focus()
        _departmentTextBox.ReadOnly = True
        _branchNameTextBox.ReadOnly = True
        _shiftGroupTextBox.ReadOnly = True
        AddressTextBox.ReadOnly = True
        CodeTextBox2.ReadOnly = True
        TaxTextBox.ReadOnly = True
        EnableLoggingCheckBox.Checked = False
        ' With the context menu detached, right-clicking a row shows nothing while in this mode.
        ResultsGrid.ContextMenuStrip = Nothing
        ' The toolbar item is chosen by position, so reordering the main form's toolbar changes
        ' which button this enables.
        _mainForm.ToolStrip.Items(7).Enabled = True
        SearchBox.ReadOnly = False
        ReferenceTextBox.ReadOnly = True
        NotesTextBox.ReadOnly = True
        DiscountTextBox.ReadOnly = True
        CustomerTextBox.ReadOnly = False
        SearchTextBox.ReadOnly = True
        ' The Integer 12 is converted implicitly to the text "12", which relies on Option Strict
        ' being Off.
        SearchTextBox.Text = 12
        ' Only in new mode are the earning and deduction amount columns unlocked for typing.
        LinesGrid.Columns("EarnAmt").ReadOnly = False
        SummaryGrid.Columns("DeduAmt").ReadOnly = False
        EditModeCheckBox.Enabled = True
        SelectAllCheckBox.Enabled = True
        ' Focus is set again as the last step so that it lands on SearchBox after every other
        ' control has changed.
        SearchBox.Focus()
    End Sub
    Public Sub EnterModifyMode()
        _mainForm.ToolStripLabel3.Text = "MODIFY"
        _formMode = "MOD"
        If _showResigned = "Y" Then AgreeCheckBox.Checked = True Else AgreeCheckBox.Checked = False
        FindPanel.Visible = True
        _departmentTextBox.ReadOnly = True
        _branchNameTextBox.ReadOnly = True
        _shiftGroupTextBox.ReadOnly = True
        AddressTextBox.ReadOnly = True
        CodeTextBox2.ReadOnly = True
        TaxTextBox.ReadOnly = True
        ' The checkbox is disabled only after its value is set, so the resigned filter that the
        ' query below reads cannot be changed while modifying.
        AgreeCheckBox.Enabled = False
        ResultsGrid.ContextMenuStrip = Nothing
        ' Clearing before the refill keeps repeated calls from stacking duplicate rows.
        _employeeTable.Clear()
        ' The masters are joined through the where clause, and each isnull subquery yields 'NONE'
        ' when no shift or category matches. max keeps each subquery to a single value.
        ' _divisionCode is placed straight into the SQL text.
        _commandText = "select a.cEmpName, a.cEmpCode, a.cDesgName, a.cCardNo, a.cTickNo, a.cCadre, a.bWorking, a.cAttnFrom, b.cDeptName, isnull((select max(cShiftName) from BbAtten..PrShiftMas where cShift = a.cGenCode),'NONE') as cShiftName, c.cBranName, a.nLunchBrk, a.nOtMin, a.bOtSalCalc, a.bLunchDedu, isnull((select max(cCatgName) from BbPAGen..PrCategory where cCatg = a.cCatg),'NONE') as cCatgName from BbPAGen..PrEmpMas a, BbPAGen..PrDeptMas b, BbPAGen..PrBranMas c " & _
          " where a.cDivCode = '" & _divisionCode & "' and b.cDeptCode = a.cDeptCode and c.cBranCode = a.cBranCode "
        ' Unless AgreeCheckBox is ticked, the list holds only employees still flagged as working.
        ' Its state is set from _showResigned before this point.
        If AgreeCheckBox.Checked = False Then _commandText = _commandText & " and a.bWorking = 1  "
        ' Each earlier fragment ends in a space, which keeps the appended order by clause
        ' separated from the previous clause.
        _commandText = _commandText & "order by a.cEmpName "
        Dim employeeData As New DataSet
        ' The loop below reads only Tables(0) of the filled set.
        _dbConnection.Fill(employeeData, _commandText)
        For Each employeeRow As DataRow In employeeData.Tables(0).Rows
            ' _currentRow2 is reused for every row, so after the loop it still holds the last row
            ' that was added.
            _currentRow2 = _employeeTable.NewRow
            _currentRow2("FSel") = False
            _currentRow2("FEmpCd") = employeeRow("cEmpCode")
            _currentRow2("FEnrl") = employeeRow("cTickNo")
            ' Val reads leading digits only. For example, "12A" becomes 12, and "A12" or an empty
            ' value becomes 0.
            _currentRow2("FUserId") = Val(employeeRow("cCardNo"))
            _currentRow2("FEmpName") = employeeRow("cEmpName")
            _currentRow2("FDept") = employeeRow("cDeptName")
            _currentRow2("FDesg") = employeeRow("cDesgName")
            _currentRow2("FShift") = employeeRow("cShiftName")
            _currentRow2("FCatgName") = employeeRow("cCatgName")
            ' After trimming, only "S" maps to STAFF. Any other cadre, including blank, shows as
            ' WORKER.
            _currentRow2("FCadre") = IIf(employeeRow("cCadre").ToString.Trim = "S", "STAFF", "WORKER")
            _currentRow2("FWork") = IIf(employeeRow("bWorking") = True, "YES", "NO")
            _currentRow2("FBrn") = employeeRow("cBranName")
            _currentRow2("FOtElig") = IIf(employeeRow("bOtSalCalc") = True, "YES", "NO")
            _currentRow2("FOtMin") = employeeRow("nOtMin")
            _currentRow2("FBrkTm") = employeeRow("nLunchBrk")
            _currentRow2("FBrkDedu") = IIf(employeeRow("bLunchDedu") = True, "YES", "NO")
            ' The codes R, H and W map to the three finger modes. Any other code, such as "M" or
            ' blank, falls through to MANUAL.
            If employeeRow("cAttnFrom") = "R" Then
                _currentRow2("FAttCalc") = "FINGER REGULAR"
            ElseIf employeeRow("cAttnFrom") = "H" Then
                _currentRow2("FAttCalc") = "FINGER HOUR MONTHLY"
            ElseIf employeeRow("cAttnFrom") = "W" Then
                _currentRow2("FAttCalc") = "FINGER HOUR WEEKLY"
            Else
                _currentRow2("FAttCalc") = "MANUAL"
            End If
            _employeeTable.Rows.Add(_currentRow2)
        Next
        ' Dropping the row filter makes every reloaded row visible again, whatever filter was set
        ' before.
        _employeeTable.DefaultView.RowFilter = Nothing

        SearchBox.ReadOnly = False

        ' In modify mode the three boxes are set to "ALL" and then locked below, so they cannot be
        ' edited.
        QuantityTextBox.Text = "ALL"
        PriceTextBox.Text = "ALL"
        BarcodeTextBox.Text = "ALL"

        QuantityTextBox.ReadOnly = True
        PriceTextBox.ReadOnly = True
        BarcodeTextBox.ReadOnly = True
        SearchTextBox.ReadOnly = True
        SearchBox.Focus()
    End Sub


End Class
