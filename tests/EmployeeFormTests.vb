''' <summary>
''' Exercises the employee master form opened from the main window's menu. The form is driven only
''' through the toolbar commands, right-click lookup menus, grids and the harness's answers to
''' message boxes. Each test starts from a fresh database holding three employees, A0001, B0001 and
''' C0001. The tests check the PrEmpMas, PrEmpPer, PrIncrement, PrEarnDedu and PrEmpPhoto rows the
''' form writes. A record is reached either through FillNewEmployee, which runs New and fills the
''' needed fields, or through OpenFromList, which opens a row after Modify or Delete. Answers must
''' be queued before the Save that asks the questions.
''' </summary>
Public Class EmployeeFormTests

    Private ReadOnly _main As MainForm = StartMainWindow()
    Private ReadOnly _form As EmployeeForm = OpenFromMenu(_main, "Employee Master")

    <Fact>
    Public Sub OpeningTheEmployeeMasterLoadsItsLookupsFromTheDatabase()
        Assert.Equal("EMPLOYEE MAST", _main.ToolStripLabel1.Text)
        ' Each lookup menu is filled from the database when the form opens, and each item's Tag
        ' holds its code. The second department carries DP002, and STORES, the third, is later
        ' saved as DP003.
        Assert.Equal({"ACCOUNTS", "PRODUCTION", "STORES"}, _form.TreeContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal("DP002", _form.TreeContextMenu.Items(1).Tag)
        Assert.Equal({"HEAD OFFICE", "NORTH UNIT"}, _form.ListContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"DAILY WORKER", "MONTHLY STAFF"}, _form.NotifyContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"CASH", "CITY BANK", "STATE BANK"}, _form.TabContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"GENERAL", "NIGHT"}, _form.StatusContextMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        ' The earnings grid gets one row per earning head and the deduction grid one row per
        ' deduction head, in this order.
        Assert.Equal({"BASIC", "HOUSE RENT ALLOWANCE", "CONVEYANCE", "ATTENDANCE BOOST"}, _form.LinesGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("EarnHead").Value))
        Assert.Equal({"PROFESSION TAX", "CANTEEN", "WELFARE FUND"}, _form.SummaryGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("DeduHead").Value))
    End Sub

    <Fact>
    Public Sub ARightClickOnALookupBoxShowsItsList()
        Command(_main, "New")
        ' Mono's own edit menu would hold the thread until it is closed by hand.
        Using shown As New Threading.ManualResetEvent(False)
            ' If the boxes are not all handled within ten seconds, this watchdog ends the whole
            ' process, because a blocked UI thread could not fail the test in any other way.
            ' shown.Set releases it once the loop finishes.
            Call New Threading.Thread(Sub() If Not shown.WaitOne(10000) Then Environment.FailFast("A right-click opened the box's own edit menu")) With {.IsBackground = True}.Start()
            For Each box In AllControls(_form).Where(Function(c) c.ContextMenuStrip IsNot Nothing)
                ' The message uses the box's own handle as wParam and -1 as lParam, and goes
                ' straight to the box's WndProc. The box's own handling therefore decides which
                ' menu opens, and the test requires that to be its ContextMenuStrip.
                Dim rightClick = Message.Create(box.Handle, &H7B, box.Handle, New IntPtr(-1))
                box.GetType().GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {rightClick})
                Assert.True(box.ContextMenuStrip.Visible, box.Name)
                ' Clicking the first item closes this menu before the next box is tried.
                box.ContextMenuStrip.Items(0).PerformClick()
            Next
            shown.Set()
        End Using
    End Sub

    <Fact>
    Public Sub EnterInAnEmployeeFieldMovesToTheNextField()
        Command(_main, "New")
        ' PressKey delivers the key inside a message loop, which is what lets the focus move.
        ' Enter in SearchBox must land on EmailInput.
        _form.SearchBox.Focus()
        PressKey(_form.SearchBox, Keys.Enter)
        Assert.Same(_form.EmailInput, _form.ActiveControl)
    End Sub

    ''' <summary>
    ''' Fills the fields a new employee needs to get past the save checks these tests show. It then
    ''' picks one item from each lookup menu by raising OnItemClicked, which loads the text and code
    ''' as a user's choice would.
    ''' </summary>
    Private Sub FillNewEmployee(ByVal name As String)
        Command(_main, "New")
        _form.SearchBox.Text = name : _form.NameTextBox2.Text = "CLERK"
        _form.TotalCodeInput.Text = "B.A." : _form.ExtraInput.Text = "98400" : _form.CountryInput.Text = "1 NORTH ROAD"
        _form.CompanyInput.Text = "CHENNAI" : _form.StateInput.Text = "TAMIL NADU" : _form.AddressInput.Text = "RAVI"
        _form.FirstOptionRadio.Checked = True : _form.ThirdOptionRadio.Checked = True
        Pick(_form.TreeContextMenu, "STORES")
        Pick(_form.ListContextMenu, "NORTH UNIT")
        Pick(_form.NotifyContextMenu, "MONTHLY STAFF")
        Pick(_form.StatusContextMenu, "NIGHT")
        Pick(_form.ToolbarContextMenu, "O +ve")
        Pick(_form.ItemContextMenu, "SUNDAY")
        Pick(_form.GridContextMenu, "REGULAR")
        Pick(_form.HistoryContextMenu, "MONTHLY")
        Pick(_form.TabContextMenu, "CITY BANK")
    End Sub

    <Fact>
    Public Sub NewEmployeeIsSavedUnderTheNextCodeOfItsLetterWithItsSalaryDetails()
        FillNewEmployee("ARUN PRAKASH")
        ' The designation contains an apostrophe, and the master query must read it back
        ' unchanged.
        _form.NameTextBox2.Text = "CLERK (INT'L)"
        ' Each picked text appears in its box. RemarksTextBox and LimitTextBox show 45 and 90,
        ' which arrive with the picks rather than being typed.
        Assert.Equal({"STORES", "NORTH UNIT", "MONTHLY STAFF", "NIGHT", "45", "90", "O +ve", "SUNDAY", "REGULAR", "MONTHLY", "CITY BANK", "ARUN PRAKASH"},
                     {_form._departmentTextBox.Text, _form._branchNameTextBox.Text, _form.FilterTextBox.Text, _form._shiftGroupTextBox.Text, _form.RemarksTextBox.Text, _form.LimitTextBox.Text,
                      _form.SearchTextBox3.Text, _form.AddressTextBox.Text, _form.ReferenceTextBox.Text, _form.CodeTextBox2.Text, _form.SortTextBox.Text, _form.DiscountTextBox.Text})
        EditCell(_form.LinesGrid, 0, "EarnAmt", 10000)
        EditCell(_form.LinesGrid, 1, "EarnAmt", 5000)
        EditCell(_form.LinesGrid, 2, "EarnAmt", 800)
        ' The gross in SupplierTextBox and CustomerTextBox sums only the first two heads: 10000 +
        ' 5000 = 15000. The third head's 800 goes to CommentTextBox alone, and all three boxes
        ' show two decimals.
        Assert.Equal({"15000.00", "800.00", "15000.00"}, {_form.SupplierTextBox.Text, _form.CommentTextBox.Text, _form.CustomerTextBox.Text})
        EditCell(_form.SummaryGrid, 0, "DeduAmt", 200)
        ' Ticking SelectAllCheckBox enables FilterPanel, where the PF number and 15000 are
        ' entered.
        _form.SelectAllCheckBox.Checked = True
        Assert.True(_form.FilterPanel.Enabled)
        _form.BreakDeduTextBox.Text = "PF77" : _form.CadreTextBox.Text = "15000"
        ' The Yes answers a question that Save asks. The empty father name message is recorded,
        ' and the save still completes.
        Answer(DialogResult.Yes)
        Command(_main, "Save")
        Assert.Contains(Messages, Function(m) m.Contains("Father Name is empty"))

        ' A0002 is the next code under the name's first letter, following the existing A0001.
        ' DP003 and BR002 are the codes of the picked department and branch.
        Dim master = Query("select * from PrEmpMas where cEmpName = 'ARUN PRAKASH'").Rows(0)
        Assert.Equal({"A0002", "CLERK (INT'L)", "DP003", "BR002", "CT001", "NGTA", "BK002", "B", "S", "M", "R", "C", "PF77"},
                     {"cEmpCode", "cDesgName", "cDeptCode", "cBranCode", "cCatg", "cGenCode", "cBankCode", "cPayType", "cCadre", "cSex", "cAttnFrom", "cPfFlag", "cPfNo"}.Select(Function(c) master(c).ToString.Trim))
        Assert.Equal(12D, master("nOtFact"))
        Assert.Equal("O +ve", Query("select cBlood from PrEmpPer where cEmpCode = 'A0002'").Rows(0)(0))
        ' The rate of increment 1 equals the gross, 15000.
        Assert.Equal(15000D, Query("select nCurrRate from PrIncrement where cEmpCode = 'A0002' and nIncDoc = 1").Rows(0)(0))
        ' The stored codes come from the heads, not from row positions: row 2's 800 is stored as
        ' E004, and deduction row 0 as D002. Heads left unedited get no row.
        Assert.Equal({"D002 200", "E001 10000", "E002 5000", "E004 800"},
                     Query("select cVarCode || ' ' || cast(nEDAmt as int) from PrEarnDedu where cEmpCode = 'A0002' order by cVarCode").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub NewEmployeeWithAMissingFieldShowsTheMessageAndSavesNothing()
        Command(_main, "New")
        Command(_main, "Save")
        ' A blank form fails on the employee name. Once a name is typed, the attendance type is
        ' what Save asks for next. Either way the three seeded rows stay the only ones.
        Assert.Contains(Messages, Function(m) m.Contains("Should be Enter Employee Name..."))
        _form.SearchBox.Text = "ARUN PRAKASH"
        Command(_main, "Save")
        Assert.Contains(Messages, Function(m) m.Contains("Should be Select Attendance Calculate Type..."))
        Assert.Equal(3, Query("select * from PrEmpMas").Rows.Count)
    End Sub

    <Fact>
    Public Sub SaveRefusesAGrossThatDiffersFromTheEarnings()
        FillNewEmployee("ARUN PRAKASH")
        EditCell(_form.LinesGrid, 0, "EarnAmt", 10000)
        ' Overwriting the gross with 9000, against earnings that add up to 10000, makes Save
        ' refuse with the gross message.
        _form.SupplierTextBox.Text = "9000"
        Command(_main, "Save")
        Assert.Contains(Messages, Function(m) m.Contains("Please Check Gross amount..."))
        Assert.Equal(3, Query("select * from PrEmpMas").Rows.Count)
    End Sub

    ''' <summary>
    ''' The list command fills ResultsGrid, and the clicked row is opened through OpenMenuItem.
    ''' DoEvents lets the load finish before the test checks anything.
    ''' </summary>
    Private Sub OpenFromList(ByVal listCommand As String, ByVal row As Integer)
        Command(_main, listCommand)
        ClickCell(_form.ResultsGrid, row)
        _form.OpenMenuItem.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ModifyOpensTheChosenEmployeeWithItsSalaryDetailsAndSaveUpdatesIt()
        OpenFromList("Modify", 0)
        ' A0001 loads with earnings of 12000 and 6000 and a gross of 18000, with the third head's
        ' 1000 shown apart. EmployeeGrid holds one row besides its new-row line.
        Assert.Equal({"ANAND KUMAR", "ACCOUNTS", "HEAD OFFICE", "GENERAL", "B +ve", "12000", "6000", "18000", "1000"},
                     {_form.SearchBox.Text, _form._departmentTextBox.Text, _form._branchNameTextBox.Text, _form._shiftGroupTextBox.Text, _form.SearchTextBox3.Text,
                      _form.LinesGrid.Rows(0).Cells("EarnAmt").Value.ToString, _form.LinesGrid.Rows(1).Cells("EarnAmt").Value.ToString,
                      _form.SupplierTextBox.Text, _form.CommentTextBox.Text})
        Assert.Equal(1, _form.EmployeeGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        _form.NameTextBox2.Text = "SR. ACCOUNTANT (INT'L)"
        Pick(_form.TreeContextMenu, "STORES")
        EditCell(_form.LinesGrid, 0, "EarnAmt", 13000)
        ' EditModeCheckBox enables ButtonPanel2 for the ESI number. The two queued Yes answers
        ' cover the questions Save asks.
        _form.EditModeCheckBox.Checked = True
        Assert.True(_form.ButtonPanel2.Enabled)
        _form.DeptTextBox.Text = "ESI9"
        Answer(DialogResult.Yes, DialogResult.Yes)
        Command(_main, "Save")

        Dim master = Query("select * from PrEmpMas where cEmpCode = 'A0001'").Rows(0)
        Assert.Equal({"SR. ACCOUNTANT (INT'L)", "DP003", "True", "ESI9"}, {"cDesgName", "cDeptCode", "bEsiElig", "cEsiNo"}.Select(Function(c) master(c).ToString))
        ' The increment rate follows the new gross, 13000 + 6000 = 19000, again leaving out the
        ' third head.
        Assert.Equal(19000D, Query("select nCurrRate from PrIncrement where cEmpCode = 'A0001' and nIncDoc = 1").Rows(0)(0))
        Assert.Equal(13000D, Query("select nEDAmt from PrEarnDedu where cEmpCode = 'A0001' and cVarCode = 'E001'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ResignedWithADateAndReasonMarksTheEmployeeNotWorking()
        OpenFromList("Modify", 1)
        ' Ticking SubscribeCheckBox with a reason in PhoneInput stores bWorking False. It also
        ' stores today's date as lResignDate in yyyy/MM/dd form and keeps the reason's apostrophe.
        _form.SubscribeCheckBox.Checked = True
        _form.PhoneInput.Text = "JOINED HIS FATHER'S FIRM"
        Command(_main, "Save")
        Dim master = Query("select * from PrEmpMas where cEmpCode = 'B0001'").Rows(0)
        Assert.Equal({"False", "JOINED HIS FATHER'S FIRM", Format(Today, "yyyy/MM/dd")}, {"bWorking", "cReason", "lResignDate"}.Select(Function(c) master(c).ToString))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheChosenEmployeeOnlyWhenBothQuestionsAreAnsweredYes()
        OpenFromList("Delete", 2)
        Assert.Equal("CHANDRAN R", _form.SearchBox.Text)
        ' Delete asks two questions. Yes then No gives the abort message, and only Yes twice
        ' removes the rows from both PrEmpMas and PrEmpPer.
        Answer(DialogResult.Yes, DialogResult.No)
        Command(_main, "Save")
        Assert.Contains(Messages, Function(m) m.Contains("Deletion Aborted..."))
        Assert.Equal(1, Query("select * from PrEmpMas where cEmpCode = 'C0001'").Rows.Count)
        Answer(DialogResult.Yes, DialogResult.Yes)
        Command(_main, "Save")
        Assert.Equal(0, Query("select * from PrEmpMas where cEmpCode = 'C0001'").Rows.Count)
        Assert.Equal(0, Query("select * from PrEmpPer where cEmpCode = 'C0001'").Rows.Count)
    End Sub

    <Fact>
    Public Sub FindListsResignedEmployeesOnlyWhenAskedAndOpensOneReadOnly()
        ' B0001 is marked resigned directly in the database. Find then lists only the two working
        ' employees until AgreeCheckBox is clicked, and after that it lists all three.
        Call New PayrollConnection().Execute("update PrEmpMas set bWorking = 0, lResignDate = '2024/03/01' where cEmpCode = 'B0001'")
        Command(_main, "Find")
        Assert.Equal(2, _form.ResultsGrid.Rows.Count)
        Command(_main, "Refresh")
        Raise(_form.AgreeCheckBox, "OnClick", EventArgs.Empty)
        Command(_main, "Find")
        Assert.Equal(3, _form.ResultsGrid.Rows.Count)
        ' The resigned employee opens read-only: the earnings column cannot be edited, and a
        ' department pick leaves PRODUCTION in place.
        ClickCell(_form.ResultsGrid, 1)
        _form.OpenMenuItem.PerformClick()
        Assert.Equal("BHAVANI S", _form.SearchBox.Text)
        Assert.True(_form.LinesGrid.Columns("EarnAmt").ReadOnly)
        Pick(_form.TreeContextMenu, "STORES")
        Assert.Equal("PRODUCTION", _form._departmentTextBox.Text)
    End Sub

    <Fact>
    Public Sub NavigationWalksTheEmployeesAndStopsAtTheEnds()
        ' Previous on the first record and Next on the last only show messages. The last record
        ' also loads its pay text into ReferenceTextBox.
        Command(_main, "First")
        Assert.Equal("ANAND KUMAR", _form.SearchBox.Text)
        Command(_main, "Previous")
        Assert.Contains(Messages, Function(m) m.Contains("First Record Reached.."))
        Command(_main, "Next")
        Assert.Equal("BHAVANI S", _form.SearchBox.Text)
        Command(_main, "Last")
        Assert.Equal({"CHANDRAN R", "HOUR WEEKLY"}, {_form.SearchBox.Text, _form.ReferenceTextBox.Text})
        Command(_main, "Next")
        Assert.Contains(Messages, Function(m) m.Contains("Last Record Reached.."))
        ' Unlike a record opened from Find with resigned employees shown, a record reached by
        ' navigation still takes lookup picks.
        Pick(_form.TreeContextMenu, "ACCOUNTS")
        Assert.Equal("ACCOUNTS", _form._departmentTextBox.Text)
    End Sub

    <Fact>
    Public Sub TypingAndPickingInTheListFiltersNarrowIt()
        Command(_main, "Modify")
        ' The name filter alone leaves one row. Emptying it and filtering on T10 keeps all three.
        _form.SearchTextBox2.Text = "BHA"
        Assert.Equal(1, _form.ResultsGrid.Rows.Count)
        _form.SearchTextBox2.Text = ""
        _form.FilterTextBox2.Text = "T10"
        Assert.Equal(3, _form.ResultsGrid.Rows.Count)
        ' Each menu pick narrows the current list further, from 3 to 2 to 1 to 0 rows.
        Pick(_form.ActionContextMenu, "HEAD OFFICE")
        Assert.Equal(2, _form.ResultsGrid.Rows.Count)
        Pick(_form.TagContextMenu, "STORES")
        Assert.Equal(1, _form.ResultsGrid.Rows.Count)
        Pick(_form.ListContextMenu2, "MONTHLY STAFF")
        Assert.Equal(0, _form.ResultsGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub BulkChangesUpdateEveryTickedEmployeeOneAfterAnother()
        ' The larger window gives the grids room to show their cells, so the display rectangles
        ' that DoubleClickCell aims at are not empty.
        _main.Size = New Drawing.Size(1270, 1000)
        Command(_main, "Modify")
        _form.PrintMenuItem2.PerformClick()
        ' OK before any department has been chosen only gives the department message.
        _form.OkButton.PerformClick()
        Assert.Contains(Messages, Function(m) m.Contains("Should be Select Department..."))
        ' Rows 0 and 1 are selected in column 2 with a raised mouse click, and then SaveMenuItem
        ' is clicked. The department change runs again with STORES double-clicked from row 2 of
        ' ItemsGrid, and every employee ends with DP003.
        _form.ResultsGrid.CurrentCell = _form.ResultsGrid.Rows(0).Cells(2)
        _form.ResultsGrid.Rows(1).Cells(2).Selected = True
        Raise(_form.ResultsGrid, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(2, 1, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        _form.SaveMenuItem.PerformClick()
        _form.PrintMenuItem2.PerformClick()
        Raise(_form.InputTextBox, "OnDoubleClick", EventArgs.Empty)
        DoubleClickCell(_form.ItemsGrid, 2, 0)
        Assert.Equal("STORES", _form.InputTextBox.Text)
        _form.OkButton.PerformClick()
        Assert.Equal({"A0001 DP003", "B0001 DP003", "C0001 DP003"},
                     Query("select cEmpCode || ' ' || cDeptCode from PrEmpMas order by cEmpCode").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Command(_main, "Modify")
        ' A value typed into InputTextBox under SaveMenuItem2, rather than picked from its list,
        ' brings the attendance-type message.
        _form.SaveMenuItem2.PerformClick()
        _form.InputTextBox.Text = "HOUR WEEKLY"
        _form.OkButton.PerformClick()
        Assert.Contains(Messages, Function(m) m.Contains("Should be Select Attendance Calculate Type..."))

        ' The next lists are picked from by double-click, then by typing, Down and Enter.
        Command(_main, "Modify")
        ClickCell(_form.ResultsGrid, 0)
        _form.SaveMenuItem.PerformClick()
        _form.HelpMenuItem.PerformClick()
        Raise(_form.InputTextBox, "OnDoubleClick", EventArgs.Empty)
        ' The list picked under HelpMenuItem sets cBranCode to BR002.
        DoubleClickCell(_form.ItemsGrid, 1, 0)
        _form.OkButton.PerformClick()
        Command(_main, "Modify")
        ClickCell(_form.ResultsGrid, 0)
        _form.SaveMenuItem.PerformClick()
        _form.AboutMenuItem.PerformClick()
        Raise(_form.InputTextBox, "OnDoubleClick", EventArgs.Empty)
        ' Typing NIG, pressing Down to move into ItemsGrid and then Enter there stores NGTA, the
        ' same code the NIGHT pick gave the new employee.
        _form.InputTextBox.Text = "NIG"
        Raise(_form.InputTextBox, "OnKeyDown", New KeyEventArgs(Keys.Down))
        Raise(_form.ItemsGrid, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        _form.OkButton.PerformClick()
        Assert.Equal("BR002 NGTA", Query("select cBranCode || ' ' || cGenCode from PrEmpMas where cEmpCode = 'A0001'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub APhotoChosenByDoubleClickIsStoredAndShownAgain()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "payroll-photo.png")
        ' The bitmap is written and disposed before the form opens the file.
        Using picture As New Drawing.Bitmap(40, 30)
            picture.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        OpenFromList("Modify", 1)
        _form.FileDialog.FileName = file
        Raise(_form.ThumbnailPicture, "OnDoubleClick", EventArgs.Empty)
        ' OK accepts the file dialog already set to the picture. The two Yes answers cover the
        ' questions Save asks.
        Answer(DialogResult.OK, DialogResult.Yes, DialogResult.Yes)
        Command(_main, "Save")
        Assert.Equal(1, Query("select * from PrEmpPhoto where cEmpCode = 'B0001'").Rows.Count)
        ' Saving C0001 without choosing a picture leaves it with no PrEmpPhoto row.
        OpenFromList("Modify", 2)
        Answer(DialogResult.Yes, DialogResult.Yes)
        Command(_main, "Save")
        Assert.Equal(0, Query("select * from PrEmpPhoto where cEmpCode = 'C0001'").Rows.Count)
        ' After Refresh, Next shows the stored picture, read back at its 40 by 30 size.
        Command(_main, "Refresh")
        Command(_main, "Next")
        Assert.Equal(New Drawing.Size(40, 30), _form.ImagePreview.Image.Size)
    End Sub

    <Fact>
    Public Sub RefreshClearsTheFormBackToItsStart()
        ' Refresh hides the find panel, empties the results grid and clears the main window's
        ' third label. With no record loaded, a department pick no longer fills the department
        ' box.
        Command(_main, "Modify")
        Command(_main, "Refresh")
        Assert.False(_form.FindPanel.Visible)
        Assert.Equal(0, _form.ResultsGrid.Rows.Count)
        Assert.Equal("", _main.ToolStripLabel3.Text)
        Pick(_form.TreeContextMenu, "STORES")
        Assert.Equal("", _form._departmentTextBox.Text)
    End Sub

End Class
