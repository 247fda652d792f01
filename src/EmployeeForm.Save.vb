Imports System.Math
Partial Public Class EmployeeForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts on _formMode. ADD and MOD validate first. ADD then builds a code and inserts the
    ''' PrEmpMas and PrEmpPer rows. MOD either updates both rows or, when SubscribeCheckBox is
    ''' checked, records only the resignation. Both then call SaveIncrementDetails. DEL asks twice
    ''' before deleting. Each failed check shows a message and returns before anything is written.
    ''' </summary>
    Public Sub SaveEmployee()

        If _formMode = "ADD" Or _formMode = "MOD" Then 'Add & Mod
            ' The full checks apply only when the employee is not being marked as resigned.
            ' Marking resignation needs only a leave date later than the join date.
            If Not SubscribeCheckBox.Checked Then
                ' The name must be at least three characters after trimming, which also ensures
                ' ADD has a first letter to build the code from.
                If Len(SearchBox.Text.Trim) < 3 Then
                    MessageBox.Show("Should be Enter Employee Name...")
                    Exit Sub
                End If

                ' Where a text field has a matching code variable, both must be set, so typing
                ' text without picking the coded item still fails.
                If ReferenceTextBox.Text.Trim = "" Or _attendanceCalcType.Trim = "" Then
                    MessageBox.Show("Should be Select Attendance Calculate Type...")
                    Exit Sub
                End If

                If NameTextBox2.Text.Trim = "" Then
                    MessageBox.Show("Should be Enter Designation ...")
                    Exit Sub
                End If

                If _departmentTextBox.Text.Trim = "" Or _departmentCode.Trim = "" Then
                    MessageBox.Show("Should be Select Department ...")
                    Exit Sub
                End If

                If _branchNameTextBox.Text.Trim = "" Or _branchCode.Trim = "" Then
                    MessageBox.Show("Should be Select Employee Working Branch ...")
                    Exit Sub
                End If

                If FilterTextBox.Text.Trim = "" Or _categoryCode.Trim = "" Then
                    MessageBox.Show("Should be Select Pay Category ...")
                    Exit Sub
                End If

                If _shiftGroupTextBox.Text.Trim = "" Or _shiftCode.Trim = "" Then
                    MessageBox.Show("Should be Select Shift Group ...")
                    Exit Sub
                End If

                If AddressTextBox.Text.Trim = "" Then
                    MessageBox.Show("Should be Select Weekly Off ...")
                    Exit Sub
                End If

                If CodeTextBox2.Text = "" Then
                    MessageBox.Show("Should be Select Salary Calc. Type ...")
                    Exit Sub
                End If

                ' The weekly start is required only when the salary calculation text is exactly
                ' "WEEKLY".
                If CodeTextBox2.Text = "WEEKLY" And TaxTextBox.Text = "" Then
                    MessageBox.Show("Should be Select Weekly Start ...")
                    Exit Sub
                End If

                ' These checks are soft: answering Yes continues with the field empty, and No
                ' abandons the whole save.
                If TotalInput.Text.Trim = "" Then
                    If MessageBox.Show("Father Name is empty. Are You Save The Data ?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                End If
                If TotalCodeInput.Text.Trim = "" Then
                    If MessageBox.Show("Qualification is empty. Are You Save The Data ?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                End If

                ' These two pairs later decide _gender (M when the first option is checked,
                ' otherwise F) and _cadre (W when the fourth is checked, otherwise S).
                If Me.FirstOptionRadio.Checked = False And Me.SecondOptionRadio.Checked = False Then
                    MessageBox.Show("Should be Enter Select Gender(Male/Female)...")
                    Exit Sub
                End If
                If Me.ThirdOptionRadio.Checked = False And Me.FourthOptionRadio.Checked = False Then
                    MessageBox.Show("Should be Enter Select Cadre(Staff/Worker)...")
                    Exit Sub
                End If


                If Me.SearchTextBox3.Text.Trim = "" Then
                    MessageBox.Show("Should be Select Blood Group ...")
                    Exit Sub
                End If

                If ExtraInput.Text.Trim = "" Then
                    If MessageBox.Show("Personal Mobile Number is empty. Are You Save The Data ?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                End If
                If CountryInput.Text.Trim = "" Then
                    If MessageBox.Show("Permanent Address is empty. Are You Save The Data ?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                End If

                If CompanyInput.Text.Trim = "" Then
                    If MessageBox.Show("Permanent City Name is empty. Are You Save The Data ?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                End If
                If StateInput.Text.Trim = "" Then
                    If MessageBox.Show("Permanent State Name is empty. Are You Save The Data ?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                End If

                If AddressInput.Text.Trim = "" Then
                    If MessageBox.Show("If Emegency Contact Person & mobile is empty. Are You Save The Data ?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                End If

                ' NameInput, stored as cTickNo, is normalised: blank or non-positive becomes
                ' empty, and anything else becomes its Val, so "0042" becomes "42" and "12abc"
                ' becomes "12".
                If Val(NameInput.Text) <= 0 Then
                    NameInput.Text = ""
                Else
                    NameInput.Text = Val(NameInput.Text)
                End If

                ' Pay type "B" is used only when both the text and _bankCode are set; otherwise it
                ' is "C" and _bankCode is cleared, so no leftover bank code is stored.
                If SortTextBox.Text = "" Or _bankCode.Trim = "" Then
                    _payType = "C"
                    _bankCode = ""
                Else
                    _payType = "B"
                End If
            Else
                ' Both dates are compared as yyyy/MM/dd text, whose text order matches date order;
                ' an equal date is also rejected.
                If Format(_leaveDatePicker.Value, "yyyy/MM/dd") <= Format(_joinDatePicker.Value, "yyyy/MM/dd") Then
                    MessageBox.Show("Should be enter Releived Date > Join Date ...")
                    Exit Sub
                End If
            End If

            ' With overtime unticked, LimitTextBox, which is stored as nOtMin, is forced to 0.
            If Me.ShowHiddenCheckBox.Checked = False Then
                LimitTextBox.Text = 0
            End If

            _gender = IIf(Me.FirstOptionRadio.Checked = True, "M", "F")
            _cadre = IIf(Me.FourthOptionRadio.Checked = True, "W", "S")
            _natureOfWork = "B"
            ' The sum uses the same rows RecalculateTotals counts into the gross field: SalOth
            ' beginning with "S" and ET not "C". Both values are rounded to whole units before
            ' comparing, so a gross of 15000.4 against a sum of 14999.8 passes, while 15000
            ' against 15001 fails.
            _grossEarnings = 0
            For Each drow As DataRow In _earningsTable.Rows
                If Strings.Left(drow("SalOth"), 1) = "S" And drow("ET") <> "C" Then
                    _grossEarnings += drow("EarnAmt")
                End If
            Next

            If Round(Val(SupplierTextBox.Text), 0) <> Round(_grossEarnings, 0) Then
                MessageBox.Show("Please Check Gross amount...")
                Exit Sub
            End If
        End If


        If _formMode = "ADD" Then
            _employeeCode = Strings.Left(SearchBox.Text.ToUpper.Trim, 1)

            _commandText = "SELECT isnull(max(cEmpCode),'') FROM BbPAGen..PrEmpMas "
            Dim xData = New DataSet
            ' The next free code: the name's first letter and a serial one above the highest code
            ' with that letter, five characters in all.
            _dbConnection.Fill(xData, _commandText & "where cEmpCode like ?", _employeeCode & "%")
            ' The max() query always returns one row. If the highest "R" code is "R0041", Mid from
            ' position 2 gives 41, and the new code is "R0042". With no "R" codes, isnull yields
            ' an empty string, Val reads it as 0, and the code is "R0001".
            If xData.Tables(0).Rows.Count > 0 Then
                _employeeCode = _employeeCode & Format(Val(Mid(xData.Tables(0).Rows(0).Item(0).ToString.Trim, 2)) + 1, "0000")
            End If

            ' The literals set the defaults: cpfflag 'A', empty PF and ESI numbers, besielig 0,
            ' bdaflag 1, bWorking 1, cShiftType 'R', and zero PF and ESI rates.
            ' SaveIncrementDetails later fills in PF and ESI when their boxes are checked. The 26
            ' placeholders bind in order to the 26 arguments below, so a new column needs a value
            ' added at the same position in both places.
            _commandText = "insert into  BbPAGen..PrEmpMas(cDivCode, cEmpCode, cEmpName, ccatg, cDeptCode, cfhname, cDesgName, csex," +
                " lbirthdate, ljoindate, cpfflag, cPfNo, besielig, cesino, cesilocat, cbkacno, nweekoff, bdaflag, cTickNo," +
                " cFPfNo, lresigndate, creason, bWorking, cPayType, cBankCode, cShiftType, cGenCode, cEGrpCode, lPfdate," +
                " lEsiDate, cPanNo, cCardNo, cMailId, cBranCode, cPhone, cMobile, cBankAcNm, cCadre, cNatWrk, cWrkCnCode," +
                " cAttnFrom, nEePfPer, nErPfper, nErFpfPer, nEeEsiPer, nErEsiPer, nEePfCeil, nErPfCeil, nLunchBrk, nOtMin," +
                " bOtSalCalc, bLunchDedu, cSalIssue, cWeekStart, nOtFact) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?," +
                    " 'A', '', 0, '', '', ?, " & _weekOffDay & ", 1, ?, '', '', '', 1, ?, ?, 'R', ?, '', '', '', ?," +
                    " ?, ?, ?, '', ?, ?, ?, ?, '', ?, 0, 0, 0, 0, 0, 0, 0, " &
                        Val(RemarksTextBox.Text) & "," & Val(LimitTextBox.Text) & "," & IIf(ShowHiddenCheckBox.Checked = True, 1, 0) & "," & IIf(ActiveCheckBox.Checked = True, 1, 0) &
                        ", ?, ?, " & Val(Me.SearchTextBox.Text) & ") "
            _dbConnection.Execute(_commandText, _divisionCode, _employeeCode.Trim, SearchBox.Text.ToUpper.Trim, _categoryCode.Trim, _departmentCode, TotalInput.Text.ToUpper.Trim,
                NameTextBox2.Text.ToUpper.Trim, _gender.Trim, Format(_birthDatePicker.Value, "yyyy/MM/dd"), Format(_joinDatePicker.Value, "yyyy/MM/dd"), NotesTextBox.Text.Trim,
                EmailInput.Text.ToUpper.Trim, _payType, _bankCode, _shiftCode, ReferenceCodeInput.Text.ToUpper.Trim, NameInput.Text.Trim, ZipCodeInput.Text.Trim(),
                _branchCode, CityInput.Text.Trim, DiscountTextBox.Text.Trim, _cadre.Trim, _natureOfWork.Trim, _attendanceCalcType, _salaryIssueType, _weekStartDay)
            ' The experience years and months are inlined from the two pickers; every other column
            ' binds to a placeholder.
            _commandText = "insert into BbPAGen..PrEmpPer(cEmpCode, cAdd1, cAdd2, cAdd3, cCityName, cPinCode, cStateName, cQual," +
                " cBlood, nExpYear, nExpMonth, cConPerson, cPerMail, cPerMobile, cComAdd1, cComAdd2, cComAdd3, cComCity, cComState, cComPin)" +
                " values(?, ?, ?, ?, ?, ?, ?, ?, ?, " & QuantityPicker.Value & "," & AmountPicker.Value & ", ?, ?, ?, ?, ?, ?, ?, ?, ?) "
            _dbConnection.Execute(_commandText, _employeeCode.Trim, CountryInput.Text.ToUpper.Trim, MobileInput.Text.ToUpper.ToUpper, WebsiteInput.Text.ToUpper.Trim,
                CompanyInput.Text.ToUpper.Trim, FaxInput.Text.Trim, StateInput.Text.ToUpper.Trim, TotalCodeInput.Text.ToUpper.Trim, SearchTextBox3.Text.Trim, AddressInput.Text.ToUpper.Trim,
                OptionalInput.Text.Trim, ExtraInput.Text.Trim, RemarksInput.Text.ToUpper.Trim, DetailsInput.Text.ToUpper.Trim, ContactInput.Text.ToUpper.Trim,
                CommentInput.Text.ToUpper.Trim, ReferenceInput.Text.ToUpper.Trim, SummaryInput.Text.Trim)
            ' Salary details are saved last because SaveIncrementDetails relies on the
            ' _employeeCode set above.
            ReplacePhoto()
            ResetForm()
            SaveIncrementDetails()

        ElseIf _formMode = "MOD" Then
            ' This update also clears lresigndate and cReason and sets bWorking to 1, so saving
            ' with the box unchecked reinstates a previously resigned employee.
            If Not SubscribeCheckBox.Checked Then
                _commandText = "update BbPAGen..PrEmpMas set cEmpName = ?" +
                    ", ccatg = ?" +
                    ", cDeptCode = ?" +
                    ", cfhname = ?" +
                    ", cDesgName = ?" +
                    ", csex = ?, lbirthdate = ?" +
                    ", ljoindate = ?, nweekoff = " & _weekOffDay &
                    ", cTickNo = ?" +
                    ", cPayType = ?" +
                    ", cBankCode = ?" +
                    ", cGenCode = ?" +
                    ", cBranCode = ?" +
                    ", cPanNo = ?" +
                    ", cCardNo = ?" +
                    ", cMailId = ?" +
                    ", cMobile = ?" +
                    ", cbkacno = ?" +
                    ", cBankAcNm = ?" +
                    ",  cCadre = ?" +
                    ", cNatWrk = ?" +
                    ", cAttnFrom = ?" +
                    ", cSalIssue = ?" +
                    ", cWeekStart = ?" +
                    ", nLunchBrk = " & Val(RemarksTextBox.Text) &
                    ",  nOtMin = " & Val(LimitTextBox.Text) &
                    ", nOtFact = " & Val(SearchTextBox.Text) &
                    ", bOtSalCalc = " & IIf(ShowHiddenCheckBox.Checked = True, 1, 0) &
                    ", bLunchDedu = " & IIf(ActiveCheckBox.Checked = True, 1, 0) &
                    ", lresigndate = '', cReason = '', bWorking = 1 where cEmpCode = ?"
                _dbConnection.Execute(_commandText, SearchBox.Text.Trim, _categoryCode.Trim, _departmentCode, TotalInput.Text.ToUpper.Trim, NameTextBox2.Text.ToUpper.Trim,
                    _gender, Format(_birthDatePicker.Value, "yyyy/MM/dd"), Format(_joinDatePicker.Value, "yyyy/MM/dd"), EmailInput.Text.ToUpper.Trim, _payType, _bankCode,
                    _shiftCode, _branchCode, ReferenceCodeInput.Text.Trim, NameInput.Text.Trim, ZipCodeInput.Text.Trim(), CityInput.Text.Trim, NotesTextBox.Text.Trim,
                    DiscountTextBox.Text.Trim, _cadre.Trim, _natureOfWork.Trim, _attendanceCalcType, _salaryIssueType, _weekStartDay, _employeeCode.Trim)


                ' The personal row is replaced by delete-then-insert, so a missing PrEmpPer row is
                ' created rather than being skipped by an update.
                _commandText = "delete from  BbPAGen..PrEmpPer  where cEmpCode = '" + _employeeCode.Trim + "'"
                _dbConnection.Execute(_commandText)
                _commandText = "insert into BbPAGen..PrEmpPer(cEmpCode, cAdd1, cAdd2, cAdd3, cCityName, cPinCode, cStateName, cQual," +
                    " cBlood, nExpYear, nExpMonth, cConPerson, cPerMail, cPerMobile, cComAdd1, cComAdd2, cComAdd3, cComCity, cComState, cComPin)" +
                    " values(?, ?, ?, ?, ?, ?, ?, ?, ?, " & QuantityPicker.Value & "," & AmountPicker.Value & ", ?, ?, ?, ?, ?, ?, ?, ?, ?) "
                _dbConnection.Execute(_commandText, _employeeCode.Trim, CountryInput.Text.ToUpper.Trim, MobileInput.Text.ToUpper.ToUpper, WebsiteInput.Text.ToUpper.Trim,
                    CompanyInput.Text.ToUpper.Trim, FaxInput.Text.Trim, StateInput.Text.ToUpper.Trim, TotalCodeInput.Text.ToUpper.Trim, SearchTextBox3.Text.Trim, AddressInput.Text.ToUpper.Trim,
                    OptionalInput.Text.Trim, ExtraInput.Text.Trim, RemarksInput.Text.ToUpper.Trim, DetailsInput.Text.ToUpper.Trim, ContactInput.Text.ToUpper.Trim,
                    CommentInput.Text.ToUpper.Trim, ReferenceInput.Text.ToUpper.Trim, SummaryInput.Text.Trim)
                ReplacePhoto()
                ResetForm()
            Else
                ' Only the resignation columns change here; all other master and personal data
                ' keeps its stored values. SaveIncrementDetails still runs after both branches.
                _commandText = "update BbPAGen..PrEmpMas set lresigndate = ?, cReason = ?, bWorking = 0 where cEmpCode = ?"
                _dbConnection.Execute(_commandText, Format(_leaveDatePicker.Value, "yyyy/MM/dd"), PhoneInput.Text.Trim, _employeeCode.Trim)
            End If
            SaveIncrementDetails()

        ElseIf _formMode = "DEL" Then
            ' Either No shows the abort message. Photo and personal rows are deleted before the
            ' master row. PrIncrement and the earning and deduction tables are not touched here.
            If MessageBox.Show("Do you want to delete?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                If MessageBox.Show("It is not possible to retrieve the deleted data in future." +
                                   Chr(13) + Chr(10) +
                                   "Are you sure do you want to continue?", "LORNEREX Payroll", MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    _commandText = "delete from  BbPAGen..PrEmpPhoto  where cEmpCode = '" + _employeeCode + "'"
                    _dbConnection.Execute(_commandText)
                    _commandText = "delete from  BbPAGen..PrEmpPer  where cEmpCode = '" + _employeeCode + "'"
                    _dbConnection.Execute(_commandText)
                    _commandText = "delete from  BbPAGen..PrEmpMas  where cEmpCode = '" + _employeeCode + "'"
                    _dbConnection.Execute(_commandText)

                Else
                    MessageBox.Show("Deletion Aborted...")
                End If
            Else
                MessageBox.Show("Deletion Aborted...")
            End If
        End If
    End Sub

End Class
