' Loads lookup lists from the payroll and attendance databases into context menus, and handles the
' clicks that copy a picked name into a text box and its code into a field. LoadLookups reads the
' parameter row and fills each menu, putting each record's name in Text and its code in Tag, so
' the click handlers can read both back. Most pick handlers act only while _formMode is "ADD" or
' "MOD". A separate flow fills _updateTable with fixed attendance-calculation options and shows
' them in ItemsGrid, narrowed by what is typed in InputTextBox. ApplyEmployeeFilter combines the
' search boxes and the branch, department and category picks into one RowFilter on _employeeTable.
Partial Public Class EmployeeForm
    Inherits System.Windows.Forms.Form

    Private Sub LoadLookups()

        ' The three ceilings are reset so they stay 0 when PrParam has no rows; _isNewRecord and
        ' _companyPfNumber are not reset and keep their earlier values in that case.
        _employeeProvidentCeil = 0
        _companyProvidentCeil = 0
        _employeeEsiCeil = 0
        _commandText = "select * from BbPAGen..PrParam "
        Dim dS02 As New DataSet
        _dbConnection.Fill(dS02, _commandText)

        ' Each row overwrites the same fields, so with several parameter rows the last one read
        ' wins.
        For Each dR05 As DataRow In dS02.Tables(0).Rows
            _employeeProvidentCeil = dR05("nEPfCeil")
            _companyProvidentCeil = dR05("nCPfCeil")
            _employeeEsiCeil = dR05("nEEsiCeil")
            ' The flag is True only when cDaDiffVar is exactly that code; any other value, trimmed
            ' or not, gives False.
            If dR05("cDaDiffVar") = "E003" Then
                _isNewRecord = True
            Else
                _isNewRecord = False
            End If
            ' A "/" is appended to the stored PF number.
            _companyPfNumber = dR05("cComPFNo") & "/"
        Next

        ' TagContextMenu gets a fixed "ALL" entry at index 0 and TreeContextMenu does not, so one
        ' counter serves both menus with an offset of one: the first department sits at index 0 in
        ' TreeContextMenu and at index 1 in TagContextMenu.
        _itemIndex = 0
        TagContextMenu.Items.Clear()
        TagContextMenu.Items.Add("ALL")
        TagContextMenu.Items(0).Tag = "ALL"
        TagContextMenu.Items(0).ForeColor = Color.RoyalBlue
        TreeContextMenu.Items.Clear()

        _commandText = "select *  from BbPAGen..PrDeptMas order by cDeptName "
        Dim dS07 As New DataSet
        _dbConnection.Fill(dS07, _commandText)
        For Each dR09 As DataRow In dS07.Tables(0).Rows
            TreeContextMenu.Items.Add(dR09("cDeptName"))
            TreeContextMenu.Items(_itemIndex).Tag = dR09("cDeptCode")
            TreeContextMenu.Items(_itemIndex).ForeColor = Color.RoyalBlue
            TagContextMenu.Items.Add(dR09("cDeptName"))
            TagContextMenu.Items(_itemIndex + 1).Tag = dR09("cDeptCode")
            TagContextMenu.Items(_itemIndex + 1).ForeColor = Color.RoyalBlue
            _itemIndex += 1
        Next

        ' Branches use the same pairing: ActionContextMenu has "ALL" at index 0 and
        ' ListContextMenu does not, so the counter restarts at 0 here.
        _itemIndex = 0
        ActionContextMenu.Items.Clear()
        ActionContextMenu.Items.Add("ALL")
        ActionContextMenu.Items(0).Tag = "ALL"
        ActionContextMenu.Items(0).ForeColor = Color.RoyalBlue
        ListContextMenu.Items.Clear()

        _commandText = "select * from BbPAGen..PrBranMas order by cBranName "
        Dim dS03 As New DataSet
        _dbConnection.Fill(dS03, _commandText)
        For Each dR01 As DataRow In dS03.Tables(0).Rows
            ListContextMenu.Items.Add(dR01("cBranName"))
            ListContextMenu.Items(_itemIndex).Tag = dR01("cBranCode")
            ListContextMenu.Items(_itemIndex).ForeColor = Color.RoyalBlue
            ActionContextMenu.Items.Add(dR01("cBranName"))
            ActionContextMenu.Items(_itemIndex + 1).Tag = dR01("cBranCode")
            ActionContextMenu.Items(_itemIndex + 1).ForeColor = Color.RoyalBlue
            _itemIndex += 1
        Next

        ' "CASH" takes index 0 with no bank code behind it, so the counter starts at 1 and the
        ' first bank lands at index 1.
        TabContextMenu.Items.Clear()
        TabContextMenu.Items.Add("CASH")
        TabContextMenu.Items(0).Tag = "CASH"
        _itemIndex = 1

        _commandText = "select * from BbPAGen..PrBankMas order by cBankName "
        Dim dS05 As New DataSet
        _dbConnection.Fill(dS05, _commandText)
        For Each dR03 As DataRow In dS05.Tables(0).Rows
            TabContextMenu.Items.Add(dR03("cBankName"))
            TabContextMenu.Items(_itemIndex).Tag = dR03("cBankCode")
            TabContextMenu.Items(_itemIndex).ForeColor = Color.RoyalBlue
            _itemIndex += 1
        Next

        ' Categories go to NotifyContextMenu from index 0 and to ListContextMenu2 from index 1,
        ' after its "ALL" entry.
        _itemIndex = 0
        ListContextMenu2.Items.Clear()
        ListContextMenu2.Items.Add("ALL")
        ListContextMenu2.Items(0).Tag = "ALL"
        NotifyContextMenu.Items.Clear()

        _commandText = "select * from BbPAGen..PrCategory order by cCatgName "
        Dim DS01 As New DataSet
        _dbConnection.Fill(DS01, _commandText)
        For Each dR02 As DataRow In DS01.Tables(0).Rows
            NotifyContextMenu.Items.Add(dR02("cCatgName"))
            NotifyContextMenu.Items(_itemIndex).Tag = dR02("cCatg")
            NotifyContextMenu.Items(_itemIndex).ForeColor = Color.RoyalBlue
            ListContextMenu2.Items.Add(dR02("cCatgName"))
            ListContextMenu2.Items(_itemIndex + 1).Tag = dR02("cCatg")
            _itemIndex += 1
        Next

        _itemIndex = 0
        StatusContextMenu.Items.Clear()

        ' Only shifts whose code ends in "A" are listed.
        _commandText = "select * from BbAtten..PrShiftMas where RIGHT(cShift,1)='A' order by cShiftName "
        Dim dS04 As New DataSet
        _dbConnection.Fill(dS04, _commandText)
        For Each dR04 As DataRow In dS04.Tables(0).Rows
            StatusContextMenu.Items.Add(dR04("cShiftName"))
            StatusContextMenu.Items(_itemIndex).Tag = dR04("cShift")
            StatusContextMenu.Items(_itemIndex).ForeColor = Color.RoyalBlue
            _itemIndex += 1
        Next

    End Sub

    Private Shared Function InvokeLateGet(target As Object)
        Return target.Invoke(Nothing, New Object() {})
    End Function

    Private Sub SelectBranch(sender As Object, e As ToolStripItemClickedEventArgs) Handles ListContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            ' The name goes to the text box and the code from Tag goes to _branchCode, so the two
            ' stay matched for the record being edited.
            _branchNameTextBox.Text = e.ClickedItem.Text.Trim
            _branchCode = e.ClickedItem.Tag.ToString.Trim
        End If
    End Sub

    Private Sub SelectCategory(sender As Object, e As ToolStripItemClickedEventArgs) Handles NotifyContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            FilterTextBox.Text = e.ClickedItem.Text.Trim
            _categoryCode = e.ClickedItem.Tag.ToString.Trim
        End If
    End Sub

    Private Sub SelectBankOrCash(sender As Object, e As ToolStripItemClickedEventArgs) Handles TabContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            ' Choosing "CASH" clears the bank name, _bankCode and the two dependent boxes, then
            ' locks those boxes. Choosing a bank unlocks them instead.
            If e.ClickedItem.Text.Trim = "CASH" Then
                SortTextBox.Text = ""
                DiscountTextBox.Text = ""
                NotesTextBox.Text = ""
                _bankCode = ""
                NotesTextBox.ReadOnly = True
                DiscountTextBox.ReadOnly = True
            Else
                SortTextBox.Text = e.ClickedItem.Text.Trim
                _bankCode = e.ClickedItem.Tag.ToString.Trim
                NotesTextBox.ReadOnly = False
                DiscountTextBox.ReadOnly = False
                ' DiscountTextBox is prefilled from SearchBox only when it is still empty, so a
                ' value the user already typed is kept.
                If DiscountTextBox.Text = "" Then
                    DiscountTextBox.Text = SearchBox.Text.ToUpper.Trim
                End If
            End If
        End If
    End Sub

    Private Sub SelectBloodGroup(sender As Object, e As ToolStripItemClickedEventArgs) Handles ToolbarContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            SearchTextBox3.Text = e.ClickedItem.Text.Trim
        End If
    End Sub

    Private Sub SelectShift(sender As Object, e As ToolStripItemClickedEventArgs) Handles StatusContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            _shiftGroupTextBox.Text = e.ClickedItem.Text.Trim
            ' Break time and OT minimum are reloaded only when a different shift code is picked,
            ' so picking the same shift again keeps any edited values. _shiftCode must already
            ' hold a string before the first click, because Trim is called on it.
            If _shiftCode.Trim <> e.ClickedItem.Tag.ToString.Trim Then
                _shiftCode = e.ClickedItem.Tag.ToString.Trim
                ' Single quotes in the code are doubled so the value stays one SQL string literal.
                _commandText = "select a.*from BbAtten..PrShiftMas a where a.cShift = '" & _shiftCode.Replace("'", "''") & "' "
                Dim dS201 As New DataSet
                _dbConnection.Fill(dS201, _commandText)
                ' If no row matches, the break-time and OT boxes keep their previous values; if
                ' several match, the last one wins.
                For Each dR201 As DataRow In dS201.Tables(0).Rows
                    RemarksTextBox.Text = dR201("nMBrkTime")
                    LimitTextBox.Text = dR201("nOtMinimum")
                Next
            End If
        End If
    End Sub

    Private Sub SelectWeekOff(sender As Object, e As ToolStripItemClickedEventArgs) Handles ItemContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            AddressTextBox.Text = e.ClickedItem.Text.Trim
            ' The Tag object is stored as it is; it is not converted to a trimmed string like the
            ' other codes.
            _weekOffDay = e.ClickedItem.Tag
        End If
    End Sub

    Private Sub LoadAttendanceCalcLookup(sender As Object, e As EventArgs) Handles SaveMenuItem2.Click

        ' _lookupType "CALC" is what lets the InputTextBox handlers open the grid; for "DESG" or
        ' "REGN" they do nothing.
        _lookupType = "CALC"
        _updateCode = ""
        ' Clearing the box resets _updateCode and, through TextChanged, widens the filter to '%%',
        ' which matches every option.
        InputTextBox.Text = ""

        ItemsGrid.Visible = False
        FooterPanel2.Visible = True
        ProgressLabel.Text = "Attn. Calc."
        ItemsGrid.Columns("UpdName").HeaderText = "Attn. Calc."

        ' The table is cleared first, so each time this runs it ends with exactly these four
        ' options: codes R, H, W and M.
        _updateTable.Clear()

        _currentRow2 = _updateTable.NewRow
        _currentRow2("UpdName") = "FINGER REGULAR"
        _currentRow2("UpdCode") = "R"
        _updateTable.Rows.Add(_currentRow2)

        _currentRow2 = _updateTable.NewRow
        _currentRow2("UpdName") = "FINGER HOUR MONTHLY"
        _currentRow2("UpdCode") = "H"
        _updateTable.Rows.Add(_currentRow2)

        _currentRow2 = _updateTable.NewRow
        _currentRow2("UpdName") = "FINGER HOUR WEEKLY"
        _currentRow2("UpdCode") = "W"
        _updateTable.Rows.Add(_currentRow2)

        _currentRow2 = _updateTable.NewRow
        _currentRow2("UpdName") = "MANUAL"
        _currentRow2("UpdCode") = "M"
        _updateTable.Rows.Add(_currentRow2)

    End Sub

    Private Sub ShowUpdateOptions(sender As Object, e As EventArgs) Handles InputTextBox.DoubleClick
        If _formMode <> "" Then
            ' For the "DESG" and "REGN" lookups the double-click opens nothing.
            If _lookupType = "DESG" Or _lookupType = "REGN" Then

            Else
                If FindPanel.Visible Then
                    ' The grid size follows FindPanel: a height of 500 gives a footer of 400 and
                    ' a grid of 330.
                    FooterPanel2.Height = FindPanel.Height - 100
                    ItemsGrid.Height = FooterPanel2.Height - 70
                    ItemsGrid.Visible = True
                    InputTextBox.ReadOnly = False
                End If
            End If
        End If
    End Sub

    Private Sub ShowUpdateOptionsIfEmpty(sender As Object, e As EventArgs) Handles InputTextBox.GotFocus
        If _formMode <> "" Then
            If _lookupType = "DESG" Or _lookupType = "REGN" Then

            Else
                If FindPanel.Visible Then
                    ' Focus opens the grid only while no option is chosen, or the box is empty, so
                    ' tabbing back into a filled box does not reopen it.
                    If InputTextBox.Text.Trim = "" Or _updateCode.Trim = "" Then
                        FooterPanel2.Height = FindPanel.Height - 100
                        ItemsGrid.Height = FooterPanel2.Height - 70
                        ItemsGrid.Visible = True
                        InputTextBox.ReadOnly = False
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub FocusGridOnDown(sender As Object, e As KeyEventArgs) Handles InputTextBox.KeyDown
        If FooterPanel2.Visible Then
            ' The Down arrow moves focus into the grid, where Enter picks the current row through
            ' PickUpdateOnEnter.
            If e.KeyCode = Keys.Down Then
                ItemsGrid.Focus()
            End If
        End If
    End Sub

    Private Sub FilterUpdateOptions(sender As Object, e As EventArgs) Handles InputTextBox.TextChanged
        Try
            ' The current cell is dropped first: Mono's grid would keep one of the rows that the
            ' filter replaces, and the next click or Enter on the list would fail on it.
            ItemsGrid.CurrentCell = Nothing
            ' As typed text grows, the list narrows: typing "HOUR" gives "UpdName like '%HOUR%'",
            ' which keeps the two FINGER HOUR rows. Quotes are doubled so the filter parses, and
            ' any remaining error is swallowed, leaving the previous filter in place.
            _updateTable.DefaultView.RowFilter = "UpdName like '%" & InputTextBox.Text.Trim.Replace("'", "''") & "%'"
        Catch EX As Exception

        End Try
    End Sub

    Private Sub PickUpdateOnClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles ItemsGrid.CellMouseDoubleClick
        If _formMode <> "" Then
            If ItemsGrid.Visible Then
                ' A row index of -1 means no data row is current, so nothing is picked and the
                ' grid stays open.
                If ItemsGrid.CurrentCell.RowIndex = -1 Then
                    Exit Sub
                End If
                ItemsGrid.Visible = False
                _updateCode = ItemsGrid.CurrentRow.Cells("UpdCode").Value
                ' Setting Text raises TextChanged, which narrows the option view to names
                ' containing the picked name. _updateCode keeps the code and the box shows the
                ' name.
                InputTextBox.Text = ItemsGrid.CurrentRow.Cells("UpdName").Value
                ' The box is locked after a pick so typing cannot change the name without also
                ' changing _updateCode. ShowUpdateOptions unlocks it again.
                InputTextBox.ReadOnly = True
            End If
        End If
    End Sub

    Private Sub PickUpdateOnEnter(sender As Object, e As KeyEventArgs) Handles ItemsGrid.KeyDown
        If _formMode <> "" Then
            If e.KeyCode = Keys.Enter Then
                If ItemsGrid.Visible Then
                    If ItemsGrid.CurrentCell.RowIndex = -1 Then
                        Exit Sub
                    End If
                    ' Enter does the same as a double-click: it hides the grid, stores the code
                    ' and shows the name in read-only form.
                    ItemsGrid.Visible = False
                    _updateCode = ItemsGrid.CurrentRow.Cells("UpdCode").Value
                    InputTextBox.Text = ItemsGrid.CurrentRow.Cells("UpdName").Value
                    InputTextBox.ReadOnly = True
                End If
            End If
        End If
    End Sub

    Private Sub SelectBranchFilter(sender As Object, e As ToolStripItemClickedEventArgs) Handles ActionContextMenu.ItemClicked
        ' Branch and department filters apply only while MainPanel is shown. Picking "ALL" puts
        ' "ALL" in the box, which ApplyEmployeeFilter treats as no filter.
        If MainPanel.Visible Then
            QuantityTextBox.Text = e.ClickedItem.Text.Trim
            ApplyEmployeeFilter()
        End If
    End Sub

    Private Sub SelectDeptFilter(sender As Object, e As ToolStripItemClickedEventArgs) Handles TagContextMenu.ItemClicked
        If MainPanel.Visible Then
            PriceTextBox.Text = e.ClickedItem.Text.Trim
            ApplyEmployeeFilter()
        End If
    End Sub

    Private Sub ApplyEmployeeFilter()
        Try
            ' The filter is rebuilt from scratch on every call, joining the active criteria with
            ' AND. With name text "AB" and branch "NORTH", the result is "FEmpName like '%AB%' AND
            ' FBrn = 'NORTH'".
            _employeeFilter = ""
            ' Name and enrolment are matched as substrings. Branch, department and category are
            ' matched exactly, by the displayed name and not by the code held in the menu Tag.
            If SearchTextBox2.Text.Trim <> "" Then
                _employeeFilter = "FEmpName like '%" & SearchTextBox2.Text.Trim.Replace("'", "''") & "%'"
            End If
            If FilterTextBox2.Text.Trim <> "" Then
                If _employeeFilter.Trim = "" Then
                    _employeeFilter = "FEnrl like '%" & FilterTextBox2.Text.Trim.Replace("'", "''") & "%'"
                Else
                    _employeeFilter = _employeeFilter & " AND FEnrl like '%" & FilterTextBox2.Text.Trim.Replace("'", "''") & "%'"
                End If
            End If
            ' Any value other than "ALL" adds a criterion, including an empty box, which adds FBrn
            ' = '' and so matches only rows with a blank branch.
            If QuantityTextBox.Text.Trim <> "ALL" Then
                If _employeeFilter.Trim = "" Then
                    _employeeFilter = "FBrn = '" & QuantityTextBox.Text.Trim.Replace("'", "''") & "'"
                Else
                    _employeeFilter = _employeeFilter & " AND FBrn = '" & QuantityTextBox.Text.Trim.Replace("'", "''") & "'"
                End If
            End If
            If PriceTextBox.Text.Trim <> "ALL" Then
                If _employeeFilter.Trim = "" Then
                    _employeeFilter = "FDept = '" & PriceTextBox.Text.Trim.Replace("'", "''") & "'"
                Else
                    _employeeFilter = _employeeFilter & " AND FDept = '" & PriceTextBox.Text.Trim.Replace("'", "''") & "'"
                End If
            End If
            If BarcodeTextBox.Text.Trim <> "ALL" Then
                If _employeeFilter.Trim = "" Then
                    _employeeFilter = "FCatgName = '" & BarcodeTextBox.Text.Trim.Replace("'", "''") & "'"
                Else
                    _employeeFilter = _employeeFilter & " AND FCatgName = '" & BarcodeTextBox.Text.Trim.Replace("'", "''") & "'"
                End If
            End If

            ' With no criteria the filter is set to Nothing, which shows every employee row.
            If _employeeFilter.Trim = "" Then
                _employeeTable.DefaultView.RowFilter = Nothing
            Else
                _employeeTable.DefaultView.RowFilter = _employeeFilter
            End If
        Catch EX As Exception

        End Try
    End Sub

    Private Sub SelectAttendanceCalcType(sender As Object, e As ToolStripItemClickedEventArgs) Handles GridContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            ReferenceTextBox.Text = e.ClickedItem.Text.Trim
            ' As in SelectWeekOff, the Tag object is stored as it is.
            _attendanceCalcType = e.ClickedItem.Tag
        End If
    End Sub

    Private Sub SelectCategoryFilter(sender As Object, e As ToolStripItemClickedEventArgs) Handles ListContextMenu2.ItemClicked
        ' Unlike the branch and department filters, the category filter is gated by the form mode
        ' rather than by MainPanel being visible.
        If _formMode = "ADD" Or _formMode = "MOD" Then
            BarcodeTextBox.Text = e.ClickedItem.Text.Trim
            ApplyEmployeeFilter()
        End If
    End Sub

    Private Sub SelectPeriodType(sender As Object, e As ToolStripItemClickedEventArgs) Handles HistoryContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            CodeTextBox2.Text = e.ClickedItem.Text.Trim
            _salaryIssueType = e.ClickedItem.Tag
            ' Any period other than WEEKLY clears the week-start day, so a start day is never kept
            ' without a weekly period.
            If CodeTextBox2.Text.ToUpper.Trim <> "WEEKLY" Then
                TaxTextBox.Text = ""
                _weekStartDay = ""
            End If
        End If
    End Sub

    Private Sub SelectWeekDay(sender As Object, e As ToolStripItemClickedEventArgs) Handles RowContextMenu.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            ' A week day is accepted only while the period box reads WEEKLY. Any other period
            ' clears it again, so pick the period first.
            If CodeTextBox2.Text.ToUpper.Trim = "WEEKLY" Then
                TaxTextBox.Text = e.ClickedItem.Text.Trim
                _weekStartDay = e.ClickedItem.Tag
            Else
                TaxTextBox.Text = ""
                _weekStartDay = ""
            End If
        End If
    End Sub

End Class
