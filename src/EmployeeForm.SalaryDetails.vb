Partial Public Class EmployeeForm
    Inherits Form

    ''' <summary>
    ''' Acts only when _formMode is "ADD" or "MOD"; any other mode returns without writing. In both
    ''' modes it deletes all of the employee's rows in PrEarnDedu, PrEarnPer and PrDeduPer and then
    ''' inserts them again from _earningsTable and _deductionsTable, so the in-memory tables are the
    ''' complete record. ADD adds a new PrIncrement row. MOD overwrites the row numbered
    ''' _lastIncrementDocNo, which LoadSalaryDetails sets. SaveEmployee calls this last, after the
    ''' PrEmpMas row exists and _employeeCode holds its code.
    ''' </summary>
    Private Sub SaveIncrementDetails()
        ' Val reads blank or non-numeric text as 0, so an employee with no increment and no gross
        ' entered saves nothing to any salary table.
        If Val(CustomerTextBox.Text) = 0 And Val(SupplierTextBox.Text) = 0 Then Exit Sub
        If _formMode = "ADD" Then
            _incrementDocNo = 0
            ' isnull makes an employee with no increments read 0, so the first document becomes 1;
            ' with documents 1, 2 and 3 already stored, the next is 4.
            _commandText = "select isnull(max(nIncDoc),0) from BbPAGen..PrIncrement where cEmpCode = '" & _employeeCode & "'"
            Dim ds As New DataSet
            _dbConnection.Fill(ds, _commandText)
            If ds.Tables(0).Rows.Count > 0 Then _incrementDocNo = ds.Tables(0).Rows(0).Item(0)
            _incrementDocNo += 1
            ' Clearing first means a re-save replaces amounts instead of duplicating them, and a
            ' grid row whose amount is now zero disappears from the tables.
            _commandText = "delete from BbPAGen..PrEarnDedu where cEmpCode = '" & _employeeCode & "'"
            _dbConnection.Execute(_commandText)
            _commandText = "delete from BbPAGen..PrEarnPer where cEmpCode = '" & _employeeCode & "'"
            _dbConnection.Execute(_commandText)
            _commandText = "delete from BbPAGen..PrDeduPer where cEmpCode = '" & _employeeCode & "'"
            _dbConnection.Execute(_commandText)

            ' Previous and current designation, department and category each receive the same
            ' value. cPfFlag is "C" when the PF box is checked, otherwise "A"; cEsiFlag is "Y" or
            ' "N". The ? placeholders bind in order: employee code, the date as yyyy/MM/dd text,
            ' then the eight text values.
            _commandText = "insert into BbPAGen..PrIncrement" & _
                        "(cEmpCode, nIncDoc, lEffFrom, nPrevRate, nIncrement, " & _
                        "nCurrRate, nOthers, " & _
                        "cPrevDesgName, cCurrDesgName, cPrevDeptCode, cCurrDeptCode, cPrevCatg, cCurrCatg, " & _
                        "cPfFlag, cEsiFlag) " & _
                        "values(?," & _incrementDocNo & ",?," & _
                        Val(InvoiceNumberTextBox.Text) & "," & _
                        Val(CustomerTextBox.Text) & "," & _
                        Val(SupplierTextBox.Text) & "," & _
                        Val(CommentTextBox.Text) & ",?, ?, ?, ?, ?, ?, ?, ?)"
            _dbConnection.Execute(_commandText, _employeeCode, Format(DatePicker.Value, "yyyy/MM/dd"), NameTextBox2.Text, NameTextBox2.Text, _departmentCode, _departmentCode,
                                  _categoryCode, _categoryCode, IIf(SelectAllCheckBox.Checked = True, "C", "A"), IIf(EditModeCheckBox.Checked = True, "Y", "N"))

            ' Only positive amounts are stored. Earnings whose ET is "C" go to PrEarnPer.nDeduPer
            ' and all others to PrEarnDedu.nEDAmt; LoadSalaryDetails reads them back using the
            ' same split, so the two must change together.
            For Each earnRow As DataRow In _earningsTable.Rows
                If earnRow.Item("EarnAmt") > 0 Then
                    If earnRow.Item("ET") <> "C" Then
                        _commandText = "insert into BbPAGen..PrEarnDedu(cEmpCode, cVarCode, nEDAmt) " & _
                                    "values('" & _employeeCode & "'," & _
                                    "'" & earnRow.Item("EarnCode") & "'," & _
                                    earnRow.Item("EarnAmt") & " )"
                        _dbConnection.Execute(_commandText)
                    Else
                        _commandText = "insert into BbPAGen..PrEarnPer(cEmpCode, cVarCode, nDeduPer) " & _
                                    "values('" & _employeeCode & "'," & _
                                    "'" & earnRow.Item("EarnCode") & "'," & _
                                    earnRow.Item("EarnAmt") & " )"
                        _dbConnection.Execute(_commandText)
                    End If
                End If
            Next

            ' Here the test is the other way round: only DT "D" goes to PrEarnDedu, and every
            ' other DT value, blank included, goes to PrDeduPer.
            For Each dr As DataRow In _deductionsTable.Rows
                If dr.Item("DeduAmt") > 0 Then
                    If dr.Item("DT") = "D" Then
                        _commandText = "insert into BbPAGen..PrEarnDedu(cEmpCode, cVarCode, nEDAmt) " & _
                                    "values('" & _employeeCode & "'," & _
                                    "'" & dr.Item("DeduCode") & "'," & _
                                    dr.Item("DeduAmt") & " )"
                        _dbConnection.Execute(_commandText)
                    Else
                        _commandText = "insert into BbPAGen..PrDeduPer(cEmpCode, cVarCode, nDeduPer) " & _
                                    "values('" & _employeeCode & "'," & _
                                    "'" & dr.Item("DeduCode") & "'," & _
                                    dr.Item("DeduAmt") & " )"
                        _dbConnection.Execute(_commandText)
                    End If
                End If
            Next

            ' In ADD nothing is written when a box is unchecked, because SaveEmployee's insert has
            ' already stored cpfflag 'A', an empty PF number and besielig 0.
            If SelectAllCheckBox.Checked = True Then
                ' The ceilings and percentages go through Val, so blank fields store 0. The PF
                ' number, the date and the code bind to the three placeholders in order.
                _commandText = "update BbPAGen..PrEmpMas set " & _
                            "cPfFlag = 'C', cPfNo = ?, " & _
                            "lPfDate = ?, " & _
                            "nEePfCeil = " & Val(CadreTextBox.Text) & ", " & _
                            "nEePfPer = " & Val(CatgTextBox.Text) & ", " & _
                            "nErPfCeil = " & Val(ShiftTextBox.Text) & ", " & _
                            "nErPfPer = " & Val(OtMinTextBox.Text) & ", " & _
                            "nErFpfPer = " & Val(BreakTimeTextBox.Text) & " " & _
                            "where cEmpCode = ? "
                _dbConnection.Execute(_commandText, BreakDeduTextBox.Text.Trim, Format(ToDatePicker.Value, "yyyy/MM/dd"), _employeeCode)
            End If

            ' ESI number, location, date and employee code bind in that order; the two ESI
            ' percentages are inlined through Val.
            If EditModeCheckBox.Checked = True Then
                _commandText = "update BbPAGen..PrEmpMas set " & _
                            "bEsiElig = 1, cEsiNo = ?, " & _
                            "cEsiLocat = ?, " & _
                            "lEsiDate = ?, " & _
                            "nEeEsiPer = " & Val(CodeTextBox.Text) & ", " & _
                            "nErEsiPer = " & Val(NameTextBox.Text) & " " & _
                            "where cEmpCode = ? "
                _dbConnection.Execute(_commandText, DeptTextBox.Text.Trim, DesgTextBox.Text.Trim, Format(FromDatePicker.Value, "yyyy/MM/dd"), _employeeCode)
            End If
        ElseIf _formMode = "MOD" Then
            ' When the employee had no increments, LoadSalaryDetails leaves this at 0, a number
            ' the ADD branch never assigns, so the update below then matches only a row numbered
            ' 0.
            _incrementDocNo = _lastIncrementDocNo
            _commandText = "delete from BbPAGen..PrEarnDedu where cEmpCode = '" & _employeeCode & "'"
            _dbConnection.Execute(_commandText)
            _commandText = "delete from BbPAGen..PrEarnPer where cEmpCode = '" & _employeeCode & "'"
            _dbConnection.Execute(_commandText)
            _commandText = "delete from BbPAGen..PrDeduPer where cEmpCode = '" & _employeeCode & "'"
            _dbConnection.Execute(_commandText)

            ' The placeholders bind as the date, the eight text values and finally the employee
            ' code, which matches the where clause.
            _commandText = "update BbPAGen..PrIncrement set " & _
                        "lEffFrom = ?, " & _
                        "nPrevRate = " & Val(InvoiceNumberTextBox.Text) & ", " & _
                        "nIncrement = " & Val(CustomerTextBox.Text) & ", " & _
                        "nCurrRate = " & Val(SupplierTextBox.Text) & ", " & _
                        "nOthers = " & Val(CommentTextBox.Text) & ", " & _
                        "cPrevDesgName = ?, cCurrDesgName = ?, " & _
                        "cPrevDeptCode = ?, cCurrDeptCode = ?, " & _
                        "cPrevCatg = ?, cCurrCatg = ?, " & _
                        "cPfFlag = ?, " & _
                        "cEsiFlag = ? " & _
                        "where cEmpCode = ? and nIncDoc = " & _incrementDocNo
            _dbConnection.Execute(_commandText, Format(DatePicker.Value, "yyyy/MM/dd"), NameTextBox2.Text, NameTextBox2.Text, _departmentCode, _departmentCode,
                                  _categoryCode, _categoryCode, IIf(SelectAllCheckBox.Checked = True, "C", "A"), IIf(EditModeCheckBox.Checked = True, "Y", "N"), _employeeCode)

            For Each earnRow As DataRow In _earningsTable.Rows
                If earnRow.Item("EarnAmt") > 0 Then
                    If earnRow.Item("ET") <> "C" Then
                        _commandText = "insert into BbPAGen..PrEarnDedu(cEmpCode, cVarCode, nEDAmt) " & _
                                    "values('" & _employeeCode & "'," & _
                                    "'" & earnRow.Item("EarnCode") & "'," & _
                                    earnRow.Item("EarnAmt") & " )"
                        _dbConnection.Execute(_commandText)
                    Else
                        _commandText = "insert into BbPAGen..PrEarnPer(cEmpCode, cVarCode, nDeduPer) " & _
                                    "values('" & _employeeCode & "'," & _
                                    "'" & earnRow.Item("EarnCode") & "'," & _
                                    earnRow.Item("EarnAmt") & " )"
                        _dbConnection.Execute(_commandText)
                    End If
                End If
            Next

            For Each dr As DataRow In _deductionsTable.Rows
                If dr.Item("DeduAmt") > 0 Then
                    If dr.Item("DT") = "D" Then
                        _commandText = "insert into BbPAGen..PrEarnDedu(cEmpCode, cVarCode, nEDAmt) " & _
                                    "values('" & _employeeCode & "'," & _
                                    "'" & dr.Item("DeduCode") & "'," & _
                                    dr.Item("DeduAmt") & " )"
                        _dbConnection.Execute(_commandText)
                    Else
                        _commandText = "insert into BbPAGen..PrDeduPer(cEmpCode, cVarCode, nDeduPer) " & _
                                    "values('" & _employeeCode & "'," & _
                                    "'" & dr.Item("DeduCode") & "'," & _
                                    dr.Item("DeduAmt") & " )"
                        _dbConnection.Execute(_commandText)
                    End If
                End If
            Next

            ' Unlike ADD, MOD also writes the unchecked states (cPfFlag 'A' and bEsiElig 0 below),
            ' since the master row may still hold 'C' or 1 from an earlier save. The stored PF and
            ' ESI numbers, dates and rates are left unchanged in that case.
            If SelectAllCheckBox.Checked = True Then
                _commandText = "update BbPAGen..PrEmpMas set " & _
                            "cPfFlag = 'C', cPfNo = ?, " & _
                            "lPfDate = ?, " & _
                            "nEePfCeil = " & Val(CadreTextBox.Text) & ", " & _
                            "nEePfPer = " & Val(CatgTextBox.Text) & ", " & _
                            "nErPfCeil = " & Val(ShiftTextBox.Text) & ", " & _
                            "nErPfPer = " & Val(OtMinTextBox.Text) & ", " & _
                            "nErFpfPer = " & Val(BreakTimeTextBox.Text) & " " & _
                            "where cEmpCode = ? "
                _dbConnection.Execute(_commandText, BreakDeduTextBox.Text.Trim, Format(ToDatePicker.Value, "yyyy/MM/dd"), _employeeCode)
            Else
                _commandText = "update BbPAGen..PrEmpMas set " & _
                            "cPfFlag = 'A' " & _
                            "where cEmpCode = '" & _employeeCode & "' "
                _dbConnection.Execute(_commandText)
            End If

            If EditModeCheckBox.Checked = True Then
                _commandText = "update BbPAGen..PrEmpMas set " & _
                            "bEsiElig = 1, cEsiNo = ?, " & _
                            "cEsiLocat = ?, " & _
                            "lEsiDate = ?, " & _
                            "nEeEsiPer = " & Val(CodeTextBox.Text) & ", " & _
                            "nErEsiPer = " & Val(NameTextBox.Text) & " " & _
                            "where cEmpCode = ? "
                _dbConnection.Execute(_commandText, DeptTextBox.Text.Trim, DesgTextBox.Text.Trim, Format(FromDatePicker.Value, "yyyy/MM/dd"), _employeeCode)
            Else
                _commandText = "update BbPAGen..PrEmpMas set " & _
                            "bEsiElig = 0 " & _
                            "where cEmpCode = '" & _employeeCode & "' "
                _dbConnection.Execute(_commandText)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the opened employee's salary details, the inverse of SaveIncrementDetails: the
    ''' earnings and deduction amounts, the increment history with its latest increment, and the
    ''' P.F. and E.S.I. parts of PrEmpMas.
    ''' </summary>
    Private Sub LoadSalaryDetails(ByVal code As String)
        ' Each lookup is turned into text and then into a number through Val, so an empty or
        ' non-numeric result reads as 0.
        Dim amountOf = Function(table As String, column As String, varCode As Object) As Double
                           Return Val(_dbConnection.Scalar("select " & column & " from " & table & " where cEmpCode = ? and cVarCode = ?", code, varCode) & "")
                       End Function
        ' Every row is overwritten, so a code with no stored amount shows 0 and no value from a
        ' previously opened employee remains.
        For Each earnRow As DataRow In _earningsTable.Rows
            If earnRow.Item("ET") <> "C" Then
                earnRow.Item("EarnAmt") = amountOf("BbPAGen..PrEarnDedu", "nEDAmt", earnRow.Item("EarnCode"))
            Else
                earnRow.Item("EarnAmt") = amountOf("BbPAGen..PrEarnPer", "nDeduPer", earnRow.Item("EarnCode"))
            End If
        Next
        For Each dr As DataRow In _deductionsTable.Rows
            If dr.Item("DT") = "D" Then
                dr.Item("DeduAmt") = amountOf("BbPAGen..PrEarnDedu", "nEDAmt", dr.Item("DeduCode"))
            Else
                dr.Item("DeduAmt") = amountOf("BbPAGen..PrDeduPer", "nDeduPer", dr.Item("DeduCode"))
            End If
        Next

        ' Resetting before the loop leaves the fields blank and _lastIncrementDocNo at 0 when the
        ' employee has no PrIncrement rows.
        _historyTable.Clear()
        _lastIncrementDocNo = 0
        InvoiceNumberTextBox.Text = "" : CustomerTextBox.Text = "" : SupplierTextBox.Text = "" : CommentTextBox.Text = ""
        Dim increments As New DataSet
        _dbConnection.Fill(increments, "select * from BbPAGen..PrIncrement where cEmpCode = ? order by nIncDoc", code)
        ' Oldest first, so the fields end up holding the latest increment.
        For Each incRow As DataRow In increments.Tables(0).Rows
            ' The argument order must match the column order of _historyTable.
            _historyTable.Rows.Add(incRow("nIncDoc"), incRow("lEffFrom"), incRow("nPrevRate"), incRow("nIncrement"), incRow("nCurrRate"), incRow("nOthers"),
                                      incRow("cPrevDesgName"), incRow("cCurrDesgName"), incRow("cPrevDeptCode"), incRow("cCurrDeptCode"), incRow("cPrevCatg"), incRow("cCurrCatg"))
            _lastIncrementDocNo = incRow("nIncDoc")
            DatePicker.Value = incRow("lEffFrom")
            InvoiceNumberTextBox.Text = incRow("nPrevRate")
            CustomerTextBox.Text = incRow("nIncrement")
            SupplierTextBox.Text = incRow("nCurrRate")
            CommentTextBox.Text = incRow("nOthers")
        Next

        Dim master As New DataSet
        _dbConnection.Fill(master, "select * from BbPAGen..PrEmpMas where cEmpCode = ?", code)
        ' The controls are overwritten once for each matching row. When no row matches, they keep
        ' whatever they showed before.
        For Each empRow As DataRow In master.Tables(0).Rows
            SelectAllCheckBox.Checked = empRow("cPfFlag").ToString.Trim = "C"
            BreakDeduTextBox.Text = empRow("cPfNo").ToString.Trim
            ' A date is assigned only when the stored value is non-blank; otherwise the picker
            ' keeps its current value.
            If empRow("lPfDate").ToString.Trim <> "" Then ToDatePicker.Value = empRow("lPfDate")
            CadreTextBox.Text = empRow("nEePfCeil")
            CatgTextBox.Text = empRow("nEePfPer")
            ShiftTextBox.Text = empRow("nErPfCeil")
            OtMinTextBox.Text = empRow("nErPfPer")
            BreakTimeTextBox.Text = empRow("nErFpfPer")
            ' The stored bEsiElig value is assigned straight to Checked, which raises
            ' ToggleEsiPanel and enables or disables the ESI panel to match.
            EditModeCheckBox.Checked = empRow("bEsiElig")
            DeptTextBox.Text = empRow("cEsiNo").ToString.Trim
            DesgTextBox.Text = empRow("cEsiLocat").ToString.Trim
            If empRow("lEsiDate").ToString.Trim <> "" Then FromDatePicker.Value = empRow("lEsiDate")
            CodeTextBox.Text = empRow("nEeEsiPer")
            NameTextBox.Text = empRow("nErEsiPer")
        Next
    End Sub

    ''' <summary>
    ''' SaveEmployee calls this immediately after ReplacePhoto, in both ADD and MOD.
    ''' </summary>
    Public Sub ResetForm()
        FileDialog.FileName = ""
    End Sub

    Public Sub RefreshAll()
        ReloadForm()
    End Sub

    Private Sub ApplyEmployeeCode(ByVal code As String)

    End Sub

    ''' <summary>
    ''' Only in MOD. Checking enables the leave date and PhoneInput and replaces the year-1900
    ''' placeholder with today. Unchecking writes 1900/01/01 back and disables both. When the box is
    ''' checked, SaveEmployee requires this date to be after the join date and stores it with
    ''' PhoneInput as the reason.
    ''' </summary>
    Private Sub OnResignedToggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubscribeCheckBox.CheckedChanged
        If _formMode = "MOD" Then
            If SubscribeCheckBox.Checked = True Then
                If Year(_leaveDatePicker.Value) = 1900 Then
                    _leaveDatePicker.Value = Format(Now, "yyyy/MM/dd")
                End If
                _leaveDatePicker.Enabled = True
                PhoneInput.Enabled = True
            Else
                _leaveDatePicker.Value = "1900/01/01"
                _leaveDatePicker.Enabled = False
                PhoneInput.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sending a Tab keystroke moves focus to the next control in tab order, so Enter advances
    ''' through these inputs.
    ''' </summary>
    Private Sub OnEnterMovesNext(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NameInput.KeyDown, AddressInput.KeyDown, ZipCodeInput.KeyDown, StateInput.KeyDown, CountryInput.KeyDown, FaxInput.KeyDown, MobileInput.KeyDown, WebsiteInput.KeyDown, CompanyInput.KeyDown, ReferenceInput.KeyDown, RemarksInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' In MOD, PhoneInput is enabled only while the leave-date picker shows some text.
    ''' </summary>
    Private Sub OnLeaveDateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _leaveDatePicker.ValueChanged
        If _formMode = "MOD" Then
            If _leaveDatePicker.Text = "" Then
                PhoneInput.Enabled = False
            Else
                PhoneInput.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing _formMode makes SaveEmployee and the ADD/MOD edit handlers do nothing until a mode
    ''' is set again. It also undoes the caption and the hidden menu that OnFormLoad set.
    ''' </summary>
    Private Sub ResetMainToolbar(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        _formMode = ""
        _mainForm.ToolStripLabel1.Text = ""
        _mainForm.ToolStripLabel3.Text = ""
        _mainForm.MenuStrip.Visible = True
    End Sub

    ''' <summary>
    ''' The form runs as a filling MDI child of _mainForm, and the main menu stays hidden until
    ''' Deactivate restores it.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = _mainForm
        Me.Dock = DockStyle.Fill
        _mainForm.ToolStripLabel1.Text = "EMPLOYEE MAST"
        _mainForm.ToolStripLabel3.Text = ""
        _mainForm.MenuStrip.Visible = False

        ' Clear comes first, so the list is rebuilt rather than appended to.
        ToolbarContextMenu.Items.Clear()
        ToolbarContextMenu.Items.Add("!NONE!")
        ToolbarContextMenu.Items.Add("A +ve")
        ToolbarContextMenu.Items.Add("A -ve")
        ToolbarContextMenu.Items.Add("A1 +ve")
        ToolbarContextMenu.Items.Add("A1 -ve")
        ToolbarContextMenu.Items.Add("B +ve")
        ToolbarContextMenu.Items.Add("B -ve")
        ToolbarContextMenu.Items.Add("O +ve")
        ToolbarContextMenu.Items.Add("O -ve")
        ToolbarContextMenu.Items.Add("AB +ve")
        ToolbarContextMenu.Items.Add("AB -ve")
        ToolbarContextMenu.Items.Add("A1B +ve")
        ToolbarContextMenu.Items.Add("A1B -ve")

        ' Each item's Tag is its index: 0 for random, then 1 for Sunday through 7 for Saturday.
        ' Items are addressed by index, so the order of the Add calls must match the Tag values.
        ItemContextMenu.Items.Clear()
        ItemContextMenu.Items.Add("Weekly Off is Random")
        ItemContextMenu.Items(0).Tag = 0
        ItemContextMenu.Items(0).ForeColor = Color.Red
        ItemContextMenu.Items.Add("SUNDAY")
        ItemContextMenu.Items(1).Tag = 1
        ItemContextMenu.Items.Add("MONDAY")
        ItemContextMenu.Items(2).Tag = 2
        ItemContextMenu.Items.Add("TUESDAY")
        ItemContextMenu.Items(3).Tag = 3
        ItemContextMenu.Items.Add("WEDNESDAY")
        ItemContextMenu.Items(4).Tag = 4
        ItemContextMenu.Items.Add("THURSDAY")
        ItemContextMenu.Items(5).Tag = 5
        ItemContextMenu.Items.Add("FRIDAY")
        ItemContextMenu.Items(6).Tag = 6
        ItemContextMenu.Items.Add("SATURDAY")
        ItemContextMenu.Items(7).Tag = 7
        GridContextMenu.Items.Add("HOUR WEEKLY").Tag = "W"
        For i = 1 To 7
            ItemContextMenu.Items(i).ForeColor = Color.RoyalBlue
        Next

        ' The data tables are created before ReloadForm and LoadLookups run.
        InitializeDataTables()

        ReloadForm()
        LoadLookups()

        ' After loading, the AgreeCheckBox box starts unchecked and the New and Delete menu items
        ' are hidden.
        AgreeCheckBox.Checked = False
        NewMenuItem.Visible = False
        DeleteMenuItem.Visible = False
    End Sub

End Class
