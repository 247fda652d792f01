' Switches the employee form between its delete, find and reset states, and steps through the
' employee list one record at a time. ReloadForm clears the grid tables and per-form fields and
' reads the division's parameter row. It then fills _dataSet with employee codes and names, which
' NavigateRecord walks by _currentIndex before passing the chosen code to LoadEmployee.
' ShowFindMode runs ReloadForm first and then fills _employeeTable for the find panel;
' ShowBrowseMode fills the same table without resetting first. All three copy _showResigned into
' AgreeCheckBox, and its state decides whether non-working employees are listed.
Partial Public Class EmployeeForm
    Inherits Form

    ''' <summary>
    ''' Puts the form in "DEL" mode with the find panel shown. Unlike ShowFindMode it does not call
    ''' ReloadForm, so parameter values, codes and _dataSet keep whatever an earlier call left in
    ''' them.
    ''' </summary>
    Public Sub ShowBrowseMode()
        ' _mainForm is declared as Object, so ToolStripLabel3 is resolved by late binding
        ' at run time.
        _mainForm.ToolStripLabel3.Text = "DELETE"
        _formMode = "DEL"
        If _showResigned = "Y" Then
            AgreeCheckBox.Checked = True
        Else
            AgreeCheckBox.Checked = False
        End If

        FindPanel.Visible = True
        _departmentTextBox.ReadOnly = True
        _branchNameTextBox.ReadOnly = True
        _shiftGroupTextBox.ReadOnly = True
        AddressTextBox.ReadOnly = True
        CodeTextBox2.ReadOnly = True
        TaxTextBox.ReadOnly = True
        ' Locking the box after setting it from _showResigned means the all-or-working choice
        ' cannot be changed from this panel.
        AgreeCheckBox.Enabled = False

        ResultsGrid.ContextMenuStrip = Nothing
        ' Cleared before the loop so rows from an earlier listing are not added to.
        _employeeTable.Clear()

        ' The "not in" subquery drops any employee with more than four PrGenPunch rows, while one
        ' with exactly four still appears. The shift and category subqueries fall back to 'NONE'
        ' when nothing matches, so those cells are not left null.
        _commandText = "select a.cEmpName, a.cEmpCode, a.cDesgName, a.cCardNo, a.cTickNo, a.cCadre, a.bWorking, " & _
                "a.cAttnFrom, b.cDeptName, isnull((select max(cShiftName) from BbAtten..PrShiftMas where " & _
                "cShift = a.cGenCode),'NONE') as cShiftName, c.cBranName, a.nLunchBrk, a.nOtMin, a.bOtSalCalc, " & _
                "a.bLunchDedu, " & _
                "isnull((select max(cCatgName) from BbPAGen..PrCategory where cCatg = a.cCatg),'NONE') as cCatgName from " & _
                "BbPAGen..PrEmpMas a, BbPAGen..PrDeptMas b, BbPAGen..PrBranMas c where a.cDivCode = '" & _divisionCode & "' " & _
                "and cEmpCode not in (select cEmpCode from BbAtten..PrGenPunch group by cEmpCode having " & _
                "count(*) > 4) and b.cDeptCode = a.cDeptCode and c.cBranCode = a.cBranCode "

        ' AgreeCheckBox mirrors _showResigned. "Y" lists every employee, and any other value lists
        ' only working ones (bWorking = 1).
        If Not AgreeCheckBox.Checked Then
            _commandText = _commandText & " and a.bWorking = 1  "
        End If

        _commandText = _commandText & "order by a.cEmpName "

        Dim lodset As New DataSet
        _dbConnection.Fill(lodset, _commandText)

        For Each dr As DataRow In lodset.Tables(0).Rows

            _currentRow2 = _employeeTable.NewRow()

            _currentRow2("FSel") = False
            _currentRow2("FEmpCd") = dr("cEmpCode")
            _currentRow2("FEnrl") = dr("cTickNo")
            ' Val reads only the leading numeric part of the card number, so "123A" becomes 123
            ' and a value with no leading digits becomes 0.
            _currentRow2("FUserId") = Val(dr("cCardNo"))
            _currentRow2("FEmpName") = dr("cEmpName")
            _currentRow2("FDept") = dr("cDeptName")
            _currentRow2("FDesg") = dr("cDesgName")
            _currentRow2("FShift") = dr("cShiftName")
            _currentRow2("FCatgName") = dr("cCatgName")
            ' Only a trimmed "S" gives STAFF; any other cadre code, blank included, shows as
            ' WORKER.
            _currentRow2("FCadre") = IIf(dr("cCadre").ToString().Trim() = "S", "STAFF", "WORKER")
            _currentRow2("FWork") = IIf(dr("bWorking") = True, "YES", "NO")

            _currentRow2("FBrn") = dr("cBranName")
            _currentRow2("FOtElig") = IIf(dr("bOtSalCalc") = True, "YES", "NO")
            _currentRow2("FOtMin") = dr("nOtMin")
            _currentRow2("FBrkTm") = dr("nLunchBrk")
            _currentRow2("FBrkDedu") = IIf(dr("bLunchDedu") = True, "YES", "NO")

            ' Codes R, H and W map to their finger labels; every other value, blank included,
            ' falls through to MANUAL.
            If dr("cAttnFrom") = "R" Then
                _currentRow2("FAttCalc") = "FINGER REGULAR"
            ElseIf dr("cAttnFrom") = "H" Then
                _currentRow2("FAttCalc") = "FINGER HOUR MONTHLY"
            ElseIf dr("cAttnFrom") = "W" Then
                _currentRow2("FAttCalc") = "FINGER HOUR WEEKLY"
            Else
                _currentRow2("FAttCalc") = "MANUAL"
            End If

            _employeeTable.Rows.Add(_currentRow2)

        Next

        ' Clearing the row filter shows every loaded row, and the three "ALL" boxes show that no
        ' filter is applied.
        _employeeTable.DefaultView.RowFilter = Nothing
        QuantityTextBox.Text = "ALL"
        PriceTextBox.Text = "ALL"
        BarcodeTextBox.Text = "ALL"

        QuantityTextBox.ReadOnly = True
        PriceTextBox.ReadOnly = True
        BarcodeTextBox.ReadOnly = True
        SearchTextBox.ReadOnly = True

        SearchBox.Focus()

    End Sub

    ''' <summary>
    ''' Returns the form to its blank state, reads the division parameters and reloads the
    ''' navigation list into _dataSet with _currentIndex at 0. NavigateRecord and ShowFindMode both
    ''' depend on that list.
    ''' </summary>
    Public Sub ReloadForm()
        _mainForm.ToolStripLabel3.Text = ""

        ' Docked to fill before its height is read when FooterPanel2 is sized further down.
        FindPanel.Dock = DockStyle.Fill

        If _showResigned = "Y" Then
            AgreeCheckBox.Checked = True
        Else
            AgreeCheckBox.Checked = False
        End If

        FindPanel.Visible = False

        QuantityPicker.Value = 0
        AmountPicker.Value = 0

        ' Zeroed first so that, if PrParam has no row for the division, these stay 0 instead of
        ' keeping earlier values.
        _annualLeave = 0.00
        _allowance = 0.00
        _deduction = 0.00
        _bonusRate = 0.00
        _gratuityRate = 0.00

        _employeeTable.Clear()
        ResultsGrid.Refresh()

        _commandText = "select * from BbPAGen..PrParam where cDivCode = '" & _divisionCode & "'"

        Dim lodset As New DataSet
        _dbConnection.Fill(lodset, _commandText)

        For Each dr1 As DataRow In lodset.Tables(0).Rows

            ' A null minimum age ends the whole reset here. The later length limits, code resets
            ' and the _dataSet reload are skipped, while the clearing done above has already
            ' happened.
            If IsDBNull(dr1("nMinAge")) Then

                MessageBox.Show("First Enter Parameter Values ...")
                Exit Sub

            End If

            _minAge = dr1("nminage")
            _retireAge = dr1("nretage")

            ' _columnIndex becomes 1 only when bPayIns is non-null and true; a null or false value
            ' leaves it at 0.
            _columnIndex = 0

            If Not IsDBNull(dr1("bPayIns")) Then
                If dr1("bPayIns") Then
                    _columnIndex = 1
                End If
            End If

            ' These rates are fixed values set whenever a parameter row exists; they are not read
            ' from the row.
            _annualLeave = 12.0
            _allowance = 3.67

            _deduction = 8.33
            _bonusRate = 0.75
            _gratuityRate = 3.25

            ' Only the first parameter row is used, even if the division has several.
            Exit For

        Next

        SearchBox.MaxLength = 30
        TotalInput.MaxLength = 30
        EmailInput.MaxLength = 20
        PhoneInput.MaxLength = 30
        ReferenceCodeInput.MaxLength = 20

        ' The string is converted to the picker's date value at run time.
        _leaveDatePicker.Value = "1910/01/01"

        ThumbnailPicture.Image = ThumbnailPicture.InitialImage
        ImagePreview.Image = Nothing
        FileDialog.FileName = ""

        _employeeTable.DefaultView.RowFilter = Nothing

        _departmentTextBox.ReadOnly = True
        _branchNameTextBox.ReadOnly = True
        _shiftGroupTextBox.ReadOnly = True
        AddressTextBox.ReadOnly = True
        SearchTextBox3.ReadOnly = True
        AgreeCheckBox.Enabled = True

        FooterPanel2.Visible = False
        SortTextBox.ReadOnly = True
        FilterTextBox.ReadOnly = True
        SearchTextBox.ReadOnly = True
        CodeTextBox2.ReadOnly = True
        TaxTextBox.ReadOnly = True

        ResultsGrid.ContextMenuStrip = Nothing
        SearchBox.ReadOnly = True

        _updateTable.Clear()

        ' FindPanel fills the form at this point, so a FindPanel height of 600 gives a footer of
        ' 480.
        FooterPanel2.Height = FindPanel.Height - 120

        _designationCode = ""
        _departmentCode = ""
        _branchCode = ""
        _categoryCode = ""
        _bankCode = ""
        _shiftCode = ""
        _updateCode = ""
        _formMode = ""
        _attendanceCalcType = ""

        _itemIndex = 0

        QuantityTextBox.Text = "ALL"
        PriceTextBox.Text = "ALL"
        BarcodeTextBox.Text = "ALL"
        CustomerLabel.Text = ""
        QuantityTextBox.ReadOnly = True
        PriceTextBox.ReadOnly = True
        BarcodeTextBox.ReadOnly = True


        ' This name-ordered list is the sequence NavigateRecord moves through. Its working-only
        ' filter follows AgreeCheckBox as set above, and the box stays enabled in this state.
        _commandText = "select cEmpCode, cEmpName from  BbPAGen..PrEmpMas where cDivCode = '" & _divisionCode & "' "
        If Not AgreeCheckBox.Checked Then
            _commandText = _commandText & " and bWorking = 1 "
        End If

        _commandText = _commandText & " order by cEmpName "

        ' Cleared before Fill so the navigation list holds only this query's rows, and
        ' _currentIndex is reset to match.
        _dataSet.Clear()
        _dbConnection.Fill(_dataSet, _commandText)
        _currentIndex = 0

        LinesGrid.Columns.Item("EarnAmt").ReadOnly = True
        SummaryGrid.Columns.Item("DeduAmt").ReadOnly = True


        CustomerTextBox.ReadOnly = True

        EditModeCheckBox.Enabled = False
        SelectAllCheckBox.Enabled = False

        ButtonPanel2.Enabled = False
        FilterPanel.Enabled = False

    End Sub

    ''' <summary>
    ''' Calls ReloadForm first so FIND mode starts from that reset. If ReloadForm stops early on
    ''' missing parameters, the find listing below is still built.
    ''' </summary>
    Public Sub ShowFindMode()

        ReloadForm()
        _mainForm.ToolStripLabel3.Text = "FIND"
        _formMode = "FIND"


        ' ReloadForm has already set this box from _showResigned; it is set again here before
        ' being locked.
        If _showResigned = "Y" Then
            AgreeCheckBox.Checked = True
        Else
            AgreeCheckBox.Checked = False
        End If

        FindPanel.Visible = True
        _departmentTextBox.ReadOnly = True
        _branchNameTextBox.ReadOnly = True
        _shiftGroupTextBox.ReadOnly = True


        AddressTextBox.ReadOnly = True
        CodeTextBox2.ReadOnly = True
        TaxTextBox.ReadOnly = True
        AgreeCheckBox.Enabled = False


        ResultsGrid.ContextMenuStrip = Nothing


        _employeeTable.Clear()

        ' Same listing as ShowBrowseMode, except that employees are not filtered by their
        ' PrGenPunch row count.
        _commandText = "select a.cEmpName, a.cEmpCode, a.cDesgName, a.cCardNo, a.cTickNo, a.cCadre, a.bWorking, " & _
                "a.cAttnFrom, b.cDeptName, isnull((select max(cShiftName) from BbAtten..PrShiftMas where " & _
                "cShift = a.cGenCode),'NONE') as cShiftName, c.cBranName, a.nLunchBrk, a.nOtMin, a.bOtSalCalc, " & _
                "a.bLunchDedu, " & _
                "isnull((select max(cCatgName) from BbPAGen..PrCategory where cCatg = a.cCatg),'NONE') as cCatgName from " & _
                "BbPAGen..PrEmpMas a, BbPAGen..PrDeptMas b, BbPAGen..PrBranMas c where a.cDivCode = '" & _divisionCode & "' " & _
                "and b.cDeptCode = a.cDeptCode and c.cBranCode = a.cBranCode "

        If Not AgreeCheckBox.Checked Then
            _commandText = _commandText & " and a.bWorking = 1  "
        End If

        _commandText = _commandText & "order by a.cEmpName "

        Dim lodset As New DataSet
        _dbConnection.Fill(lodset, _commandText)

        For Each dr As DataRow In lodset.Tables(0).Rows

            _currentRow2 = _employeeTable.NewRow()

            _currentRow2("FSel") = False
            _currentRow2("FEmpCd") = dr("cEmpCode")
            _currentRow2("FEnrl") = dr("cTickNo")
            _currentRow2("FUserId") = Val(dr("cCardNo"))
            _currentRow2("FEmpName") = dr("cEmpName")
            _currentRow2("FDept") = dr("cDeptName")
            _currentRow2("FDesg") = dr("cDesgName")
            _currentRow2("FShift") = dr("cShiftName")
            _currentRow2("FCatgName") = dr("cCatgName")

            _currentRow2("FCadre") = IIf(dr("cCadre").ToString().Trim() = "S", "STAFF", "WORKER")
            _currentRow2("FWork") = IIf(dr("bWorking") = True, "YES", "NO")

            _currentRow2("FBrn") = dr("cBranName")
            _currentRow2("FOtElig") = IIf(dr("bOtSalCalc") = True, "YES", "NO")
            _currentRow2("FOtMin") = dr("nOtMin")
            _currentRow2("FBrkTm") = dr("nLunchBrk")
            _currentRow2("FBrkDedu") = IIf(dr("bLunchDedu") = True, "YES", "NO")
            If dr("cAttnFrom") = "R" Then
                _currentRow2("FAttCalc") = "FINGER REGULAR"
            ElseIf dr("cAttnFrom") = "H" Then
                _currentRow2("FAttCalc") = "FINGER HOUR MONTHLY"
            ElseIf dr("cAttnFrom") = "W" Then
                _currentRow2("FAttCalc") = "FINGER HOUR WEEKLY"
            Else
                _currentRow2("FAttCalc") = "MANUAL"
            End If

            _employeeTable.Rows.Add(_currentRow2)

        Next

        _employeeTable.DefaultView.RowFilter = Nothing
        QuantityTextBox.Text = "ALL"
        PriceTextBox.Text = "ALL"
        BarcodeTextBox.Text = "ALL"


        QuantityTextBox.ReadOnly = True
        PriceTextBox.ReadOnly = True
        BarcodeTextBox.ReadOnly = True
        SearchTextBox.ReadOnly = True


        SearchBox.Focus()

    End Sub

    ''' <summary>
    ''' direction is "FIRST", "PREVIOUS", "NEXT" or "LAST". Any other value keeps the index and reloads
    ''' the current employee.
    ''' </summary>
    Public Sub NavigateRecord(ByVal direction As String)

        ' With an empty list there is no code to load, so the mode and the current employee are
        ' left unchanged.
        If _dataSet.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If

        Select Case direction
            Case "FIRST"
                _currentIndex = 0
            Case "PREVIOUS"
                ' Traced with 5 rows: PREVIOUS at index 0 shows the message and stays at 0, NEXT
                ' at index 4 shows the message and stays at 4, and LAST sets index 4.
                If _currentIndex <= 0 Then
                    MsgBox("First Record Reached..", MsgBoxStyle.Information)
                    _currentIndex = 0
                Else
                    _currentIndex -= 1
                End If
            Case "NEXT"
                If _currentIndex >= _dataSet.Tables(0).Rows.Count - 1 Then
                    MsgBox("Last Record Reached..", MsgBoxStyle.Information)
                    _currentIndex = _dataSet.Tables(0).Rows.Count - 1
                Else
                    _currentIndex += 1
                End If
            Case "LAST"
                _currentIndex = _dataSet.Tables(0).Rows.Count - 1
        End Select

        ' Loads the employee whose code is in the current row of the first table, for modifying.
        _formMode = "MOD"
        ' Every call that gets past the empty check switches to modify mode and reloads the
        ' employee, even when the index did not move.
        LoadEmployee(CStr(_dataSet.Tables(0).Rows(CInt(_currentIndex))("cEmpCode")))
    End Sub

End Class
