Imports System.IO

Partial Public Class EmployeeForm
    Inherits Form

    ''' <summary>
    ''' Declared as Object, so the Fill, Execute and Scalar calls made on it below are bound at run
    ''' time.
    ''' </summary>
    Private _dbConnection As Object = New PayrollConnection
    Private _dataSet As New DataSet

    ''' <summary>
    ''' Fills the form for one employee code. It reads the master row and the personal row, then
    ''' loads the photo and the salary details. Last, it sets whether the earning and deduction
    ''' amounts can be edited, based on _formMode. Only the first master row is used. If no master
    ''' row comes back, the master fields keep whatever they showed before.
    ''' </summary>
    Public Sub LoadEmployee(ByVal code As String)


        ' These boxes show names that come from the joined tables, so they start read-only.
        ' SetReadOnlyByMode unlocks three of the others when they get focus.
        _departmentTextBox.ReadOnly = True
        _branchNameTextBox.ReadOnly = True
        _shiftGroupTextBox.ReadOnly = True

        AddressTextBox.ReadOnly = True
        ReferenceTextBox.ReadOnly = True
        CodeTextBox2.ReadOnly = True
        TaxTextBox.ReadOnly = True

        ' The department, branch and category joins are inner joins, so an employee without a
        ' match in any of them returns no row at all. The shift join is a left outer join, so
        ' cShiftName can be DBNull, which ToString turns into an empty box.
        _commandText = "select a.*, b.cDeptName, c.cBranName, d.cCatgName, e.cShiftName from  BbPAGen..PrEmpMas a Inner Join BbPAGen..PrDeptMas b On b.cDeptCode = a.cDeptCode Inner Join BbPAGen..PrBranMas c On c.cBranCode = a.cBranCode Inner Join BbPAGen..PrCategory d On d.cCatg = a.cCatg Left Outer Join BbAtten..PrShiftMas e On e.cShift = a.cGenCode where a.cEmpCode='" & code & "'"

        Dim employeeData As New DataSet
        _dbConnection.Fill(employeeData, _commandText)
        Dim bankIndex, weekDayIndex As Integer
        Dim row As DataRow
        For Each row In employeeData.Tables(0).Rows

            _employeeCode = row("cEmpCode")
            SearchBox.Text = row("cEmpName").ToString.Trim
            TotalInput.Text = row("cfhname").ToString.Trim
            EmailInput.Text = row("cTickNo").ToString.Trim
            ZipCodeInput.Text = IIf(IsDBNull(row("cMailId")) = True, "", row("cMailId").ToString.Trim)

            _categoryCode = row("ccatg").ToString.Trim
            _departmentCode = row("cDeptCode").ToString.Trim
            _departmentTextBox.Text = row("cDeptName").ToString.Trim
            _categoryCode = row("cCatg").ToString.Trim
            FilterTextBox.Text = row("cCatgName").ToString.Trim
            _bankCode = row("cBankCode").ToString.Trim
            ' Finds the bank's display text by comparing each menu item's Tag with the code. If
            ' several items match, the last one wins. If none match, SortTextBox keeps its earlier
            ' text.
            If _bankCode.Trim <> "" Then
                For bankIndex = 0 To TabContextMenu.Items.Count - 1
                    If TabContextMenu.Items(bankIndex).Tag.ToString.Trim = _bankCode.Trim Then SortTextBox.Text = TabContextMenu.Items(bankIndex).Text
                Next
            End If
            ' The stored week-off number is used directly as a position in ItemContextMenu's
            ' items, so it must fall within that menu's item range.
            _weekOffDay = row("nweekoff")
            AddressTextBox.Text = ItemContextMenu.Items(_weekOffDay).Text
            NameTextBox2.Text = row("cDesgName").ToString.Trim
            _branchCode = row("cBranCode").ToString.Trim
            _branchNameTextBox.Text = row("cBranName").ToString.Trim
            _shiftCode = row("cGenCode").ToString.Trim
            _shiftGroupTextBox.Text = row("cShiftName").ToString.Trim

            ' Any value other than "M", including an empty one, checks the second radio button.
            If row("csex").ToString.Trim = "M" Then
                FirstOptionRadio.Checked = True
            Else
                SecondOptionRadio.Checked = True
            End If

            ' Both boxes default to 0 and are overwritten only when the column is not null.
            RemarksTextBox.Text = 0
            LimitTextBox.Text = 0
            If Not IsDBNull(row("nLunchBrk")) Then
                RemarksTextBox.Text = row("nLunchBrk")
            End If
            If Not IsDBNull(row("nOtMin")) Then LimitTextBox.Text = row("nOtMin")

            NameInput.Text = ""
            ' Val keeps only the leading numeric part, so a card number "00123A" is shown as
            ' "123".
            If Not IsDBNull(row("cCardNo")) Then NameInput.Text = Val(row("cCardNo"))

            ' A null date falls back to the picker's MinDate, because a DateTimePicker cannot hold
            ' an empty value.
            _birthDatePicker.Value = IIf(Not IsDBNull(row("lbirthdate")), row("lbirthdate"), _birthDatePicker.MinDate)
            _joinDatePicker.Value = IIf(Not IsDBNull(row("ljoindate")), row("ljoindate"), _joinDatePicker.MinDate)

            ' The leave date defaults to 1900/01/01. It takes lresigndate only when the employee
            ' is not working and the resign year is after 2007; a 2005 resign date leaves the
            ' default in place.
            _leaveDatePicker.Value = CDate("1900/01/01")
            SubscribeCheckBox.Checked = False
            If row("bWorking") = False Then
                SubscribeCheckBox.Checked = True
                If Year(row("lresigndate")) > 2007 Then _leaveDatePicker.Value = row("lresigndate")
            End If
            PhoneInput.Text = row("creason").ToString.Trim
            ReferenceCodeInput.Text = IIf(IsDBNull(row("cPanNo")) = True, "", row("cPanNo").ToString.Trim)
            CityInput.Text = IIf(IsDBNull(row("cMobile")) = True, "", row("cMobile").ToString.Trim)

            If Not IsDBNull(row("cCadre")) Then
                If row("cCadre") = "S" Then
                    ThirdOptionRadio.Checked = True
                Else
                    FourthOptionRadio.Checked = True
                End If
            End If

            EnableLoggingCheckBox.Checked = False
            If Not IsDBNull(row("cNatWrk")) Then
                If row("cNatWrk") = "F" Then EnableLoggingCheckBox.Checked = True
            End If

            ' Maps the attendance source to a menu item: "M" to item 1, "H" to item 2, "W" to item
            ' 3, and any other value to item 0.
            _attendanceCalcType = row("cAttnFrom")
            If row("cAttnFrom") = "M" Then
                ReferenceTextBox.Text = GridContextMenu.Items(1).Text
            ElseIf row("cAttnFrom") = "H" Then
                ReferenceTextBox.Text = GridContextMenu.Items(2).Text
            ElseIf row("cAttnFrom") = "W" Then
                ReferenceTextBox.Text = GridContextMenu.Items(3).Text
            Else
                ReferenceTextBox.Text = GridContextMenu.Items(0).Text
            End If
            ShowHiddenCheckBox.Checked = False
            If row("bOtSalCalc") = True Then ShowHiddenCheckBox.Checked = True

            ActiveCheckBox.Checked = False
            If row("bLunchDedu") = True Then ActiveCheckBox.Checked = True

            NotesTextBox.Text = row("cbkacno")
            DiscountTextBox.Text = row("cBankAcNm")

            ' The account number and account name can be edited only when a bank name was found
            ' above.
            If SortTextBox.Text.Trim <> "" Then
                NotesTextBox.ReadOnly = False : DiscountTextBox.ReadOnly = False
            Else
                NotesTextBox.ReadOnly = True : DiscountTextBox.ReadOnly = True
            End If


            ' "F" and "W" are kept as they are. Any other value is shown as MONTHLY and stored in
            ' _salaryIssueType as "M".
            _salaryIssueType = row("cSalIssue")
            If row("cSalIssue") = "F" Then
                CodeTextBox2.Text = "FORTNIGHT"
            ElseIf row("cSalIssue") = "W" Then
                CodeTextBox2.Text = "WEEKLY"
            Else
                CodeTextBox2.Text = "MONTHLY" : _salaryIssueType = "M"
            End If

            ' The week start day is matched by each menu item's Tag, the same way the bank lookup
            ' works. An empty value leaves TaxTextBox blank.
            _weekStartDay = row("cWeekStart")
            TaxTextBox.Text = ""
            If _weekStartDay <> "" Then
                For weekDayIndex = 0 To RowContextMenu.Items.Count - 1
                    If RowContextMenu.Items(weekDayIndex).Tag = _weekStartDay Then TaxTextBox.Text = RowContextMenu.Items(weekDayIndex).Text
                Next
            End If
            SearchTextBox.Text = row("nOtFact")

            ' Stops after the first row, so duplicate rows for the same code are ignored.
            Exit For
        Next

        ' Clears the personal fields first, so an employee with no personal row shows blanks
        ' instead of the previous employee's data.
        CountryInput.Text = "" : MobileInput.Text = "" : WebsiteInput.Text = "" : CompanyInput.Text = "" : FaxInput.Text = "" : StateInput.Text = ""
        TotalCodeInput.Text = "" : QuantityPicker.Value = 0 : AmountPicker.Value = 0

        _commandText = "select * from  BbPAGen..PrEmpPer where cEmpCode='" & code & "'"

        Dim personalData As New DataSet
        _dbConnection.Fill(personalData, _commandText)


        Dim personalRow As DataRow
        For Each personalRow In personalData.Tables(0).Rows
            CountryInput.Text = personalRow("cAdd1").ToString.Trim
            MobileInput.Text = personalRow("cAdd2").ToString.Trim
            WebsiteInput.Text = personalRow("cAdd3").ToString.Trim
            CompanyInput.Text = personalRow("cCityName").ToString.Trim
            FaxInput.Text = personalRow("cPinCode").ToString.Trim
            StateInput.Text = personalRow("cStateName").ToString.Trim
            TotalCodeInput.Text = personalRow("cQual").ToString.Trim
            QuantityPicker.Text = personalRow("nExpYear").ToString.Trim
            AmountPicker.Text = personalRow("nExpMonth").ToString.Trim
            AddressInput.Text = IIf(IsDBNull(personalRow("cConPerson")) = True, "", personalRow("cConPerson").ToString.Trim)
            OptionalInput.Text = IIf(IsDBNull(personalRow("cPerMail")) = True, "", personalRow("cPerMail").ToString.Trim)
            ExtraInput.Text = IIf(IsDBNull(personalRow("cPerMobile")) = True, "", personalRow("cPerMobile").ToString.Trim)
            RemarksInput.Text = IIf(IsDBNull(personalRow("cComAdd1")) = True, "", personalRow("cComAdd1").ToString.Trim)
            DetailsInput.Text = IIf(IsDBNull(personalRow("cComAdd2")) = True, "", personalRow("cComAdd2").ToString.Trim)
            ContactInput.Text = IIf(IsDBNull(personalRow("cComAdd3")) = True, "", personalRow("cComAdd3").ToString.Trim)
            CommentInput.Text = IIf(IsDBNull(personalRow("cComCity")) = True, "", personalRow("cComCity").ToString.Trim)
            ReferenceInput.Text = IIf(IsDBNull(personalRow("cComState")) = True, "", personalRow("cComState").ToString.Trim)
            SummaryInput.Text = IIf(IsDBNull(personalRow("cComPin")) = True, "", personalRow("cComPin").ToString.Trim)
            SearchTextBox3.Text = personalRow("cBlood").ToString.Trim
            ' A blank blood group is shown as the "!NONE!" entry.
            If SearchTextBox3.Text.Trim = "" Then SearchTextBox3.Text = "!NONE!"
        Next
        ' Both images are cleared before LoadPhoto, so a failed load cannot leave the previous
        ' employee's photo on screen. LoadPhoto fills ImagePreview, and the thumbnail then takes
        ' its image from there.
        ThumbnailPicture.Image = Nothing
        ImagePreview.Image = Nothing

        LoadPhoto(code)

        ThumbnailPicture.BackgroundImageLayout = ImageLayout.Zoom
        ThumbnailPicture.Image = ImagePreview.Image
        ' Set to 1 after a photo is shown, the same as BrowsePhoto does after picking a new file.
        _salaryAmount = 1
        ThumbnailPicture.Refresh()

        LoadSalaryDetails(code)


        ' Amount columns and related controls can be edited only in "ADD" or "MOD" mode. In every
        ' other mode they are locked.
        If _formMode = "ADD" Or _formMode = "MOD" Then
            LinesGrid.Columns("EarnAmt").ReadOnly = False
            SummaryGrid.Columns("DeduAmt").ReadOnly = False
            CustomerTextBox.ReadOnly = False
            EditModeCheckBox.Enabled = True : SelectAllCheckBox.Enabled = True
        Else
            LinesGrid.Columns("EarnAmt").ReadOnly = True
            SummaryGrid.Columns("DeduAmt").ReadOnly = True
            CustomerTextBox.ReadOnly = True
            EditModeCheckBox.Enabled = False : SelectAllCheckBox.Enabled = False
        End If
    End Sub

    Private Sub MoveToNextFieldOnEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchBox.KeyDown, TotalInput.KeyDown, NameTextBox2.KeyDown, _departmentTextBox.KeyDown, _branchNameTextBox.KeyDown, FilterTextBox.KeyDown, SortTextBox.KeyDown
        ' Turns Enter into Tab, so the user moves through these fields with the Enter key.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub

    Private Sub SetReadOnlyByMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZipCodeInput.GotFocus, CodeTextBox2.GotFocus, ReferenceTextBox.GotFocus
        ' LoadEmployee makes these boxes read-only. Each one is unlocked on focus only in "ADD" or
        ' "MOD" mode. The property is set late-bound through sender.
        If _formMode = "ADD" Or _formMode = "MOD" Then sender.readonly = False Else sender.readonly = True

    End Sub

    Private Sub BlockQuoteKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZipCodeInput.KeyPress, CodeTextBox2.KeyPress, ReferenceTextBox.KeyPress
        ' Setting KeyChar to Chr(0) swallows the apostrophe, so it never reaches these fields'
        ' text.
        If e.KeyChar = "'"c Then e.KeyChar = Chr(0)
    End Sub


    Private Sub MoveToNextControlOnEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CityInput.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub
    Private Sub AllowOnlyNumericKeys(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CityInput.KeyPress
        ' Characters between "/" and ":" are the digits 0 to 9 and pass through. Backspace, comma,
        ' hyphen and space are also allowed. Every other key is swallowed.
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Then

        ElseIf e.KeyChar = ChrW(8) Or e.KeyChar = "," Or e.KeyChar = "-" Or e.KeyChar = " " Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub ReplacePhoto()
        ' Does nothing when no file was chosen. Otherwise it deletes the employee's stored photo
        ' and then inserts the chosen file, so this path leaves a single photo row for the
        ' employee.
        If FileDialog.FileName = "" Then Exit Sub
        _commandText = "Delete BbPAGen..PrEmpPhoto where cEmpCode = '" & _employeeCode & "' "
        _dbConnection.Execute(_commandText)
        InsertPhoto(_employeeCode)
    End Sub

    Private Sub BrowsePhoto(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThumbnailPicture.DoubleClick
        Try
            ' A photo can be picked only in "ADD" or "MOD" mode. In other modes the double-click
            ' does nothing.
            If _formMode = "ADD" Or _formMode = "MOD" Then

                ThumbnailPicture.BackgroundImageLayout = ImageLayout.Zoom

                FileDialog.Filter = "Jpg Files(*.jpg)|*.jpg|Bmp Files(*.bmp)|*.bmp|Gif Files(*.gif)|*.gif"
                FileDialog.ShowDialog()
                ' An empty FileName ends here, before any image is loaded.
                If FileDialog.FileName = "" Then
                    Exit Sub
                End If
                ThumbnailPicture.SizeMode = PictureBoxSizeMode.Zoom


                ' Only shows the picture. It is saved to the database later by InsertPhoto or
                ' ReplacePhoto, which read FileDialog.FileName again.
                ThumbnailPicture.Image = System.Drawing.Image.FromFile(FileDialog.FileName)
                _salaryAmount = 1
                ThumbnailPicture.BackgroundImageLayout = ImageLayout.Zoom
                ThumbnailPicture.Refresh()
            End If
        Catch ex As Exception
            ' If the file cannot be loaded, FileName is cleared, so a later ReplacePhoto exits
            ' without touching the stored photo.
            FileDialog.FileName = ""
            MessageBox.Show("The File does not matched...")
        End Try
    End Sub

    Sub New()
        InitializeComponent()
        ' Takes the division code from PayrollConnection once; InsertPhoto writes it with every
        ' photo row.
        _divisionCode = PayrollConnection.DivisionCode
        _mainForm = Application.OpenForms("MainForm")
    End Sub

    Public Sub InsertPhoto(ByVal employeeCode As String)
        Try
            ' Reads the whole chosen file into memory, then passes the bytes as the third
            ' parameter of a placeholder insert.
            Dim stream As New FileStream(FileDialog.FileName, FileMode.Open, FileAccess.Read)
            Dim reader As New BinaryReader(stream)
            ' In VB the bound is the upper index, so Length - 1 gives an array of exactly
            ' stream.Length bytes.
            Dim photo() As Byte = New Byte(stream.Length - 1) {}
            reader.Read(photo, 0, stream.Length)
            stream.Close()
            Dim sql As String = "insert into BbPAGen..PrEmpPhoto(cDivCode,cEmpCode,cPhoto)  values(?,?,?)"
            _dbConnection.Execute(sql, _divisionCode, employeeCode, photo)
        Catch ex As Exception
            MessageBox.Show("Error In Insertphoto", "LORNEREX Payroll", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Sub LoadPhoto(ByVal employeeCode As String)
        Try
            Dim sql As String = "SELECT cPhoto FROM BbPAGen..PrEmpPhoto WHERE cEmpCode = ? "
            ' The scalar result is used as a byte array. If employeeCode is Nothing, an empty
            ' string is passed instead. When no photo row exists, the resulting error is caught
            ' below and the initial image is shown.
            Dim photo As Byte() = _dbConnection.Scalar(sql, If(employeeCode, String.Empty))

            If photo.Length > 0 Then
                ' The MemoryStream wraps the photo array and is writable. It writes the same bytes
                ' over themselves, then rewinds to position 0 so the Bitmap reads from the start.
                Dim stream As MemoryStream = New MemoryStream(photo, True)
                stream.Write(photo, 0, photo.Length)
                stream.Position = 0
                ShowImage(New Bitmap(stream))
                stream.Close()
            Else
                ImagePreview.Image = ThumbnailPicture.InitialImage
            End If
        Catch ex As Exception
            ImagePreview.Image = ThumbnailPicture.InitialImage
        End Try
    End Sub

    Private Sub ShowImage(ByVal picture As Image)
        ' Copies the picture into a new Bitmap. A GDI+ Bitmap built from a stream needs that
        ' stream to stay open, so the copy keeps the preview valid after LoadPhoto closes its
        ' MemoryStream.
        ImagePreview.Image = (New Bitmap(picture))
    End Sub
End Class
