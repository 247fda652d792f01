''' <summary>
''' Drives EmployeeDataForm through its four tabs against a fresh database, and reads the stored
''' rows back with Query. Each test starts the main window again and opens the form from the menu.
''' Helpers act for the user: ClickButton raises a toolbar click, ShowTab switches tabs and lets the
''' switch be processed, and TypeCode enters a code as a keystroke would. The harness timer answers
''' the dialogs that saves and group actions open. So AnswerAfter must be queued before the click
''' that opens its dialog.
''' </summary>
Public Class EmployeeDataFormTests

    Private ReadOnly _main As MainForm = StartMainWindow()
    Private ReadOnly _form As EmployeeDataForm = OpenFromMenu(_main, "Chăm Lo Đoàn Viên")

    ''' <summary>
    ''' StateValue4 holds the form's seven toolbar buttons. Its OnButtonClick is raised with the
    ''' chosen button, so the form's handler runs as it would for a real click.
    ''' </summary>
    Private Sub ClickButton(ByVal button As ToolButton)
        Raise(_form.StateValue4, "OnButtonClick", New ToolBarButtonClickEventArgs(button))
    End Sub

    ''' <summary>
    ''' DoEvents lets the tab switch be handled before the test checks which buttons are visible.
    ''' </summary>
    Private Sub ShowTab(ByVal index As Integer)
        _form.TabControl.SelectedIndex = index
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The code is set first, and then the box's key-up is raised with a digit key, as typing the
    ''' last character would. The form's key-up handling therefore sees the whole code.
    ''' </summary>
    Private Sub TypeCode(ByVal box As TextEditor, ByVal code As String)
        box.Text = code
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.D0))
    End Sub

    <Fact>
    Public Sub OpeningTheFormShowsItsFourTabsAndSwitchingLaysEachOut()
        Assert.Equal({"Thăm Hỏi Đoàn Viên", "Hoàn Cảnh Đoàn Viên", "Quỹ Tấm Lòng Vàng", "Bình Bầu Đoàn Viên"},
                     _form.TabControl.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
        Assert.Equal(7, _form.StateValue4.Buttons.Count)
        Assert.Equal(11, _form.IconList.Images.Count)
        ' The buttons shown depend on the tab: FetchDataButton appears only on tab index 2, and
        ' SaveButton is hidden on index 3.
        Assert.False(_form.FetchDataButton.Visible)
        ShowTab(2)
        Assert.True(_form.FetchDataButton.Visible)
        ShowTab(3)
        Assert.False(_form.SaveButton.Visible)
    End Sub

    ''' <summary>
    ''' Builds the fill step for AnswerAfter. The dialog's text boxes are taken in control-tree
    ''' order, parent before children, and value i goes into box i. Boxes past the last value keep
    ''' their text, and more values than boxes would fail on the index. For example, ten values fill
    ''' ten boxes: the first is stored as CD_TIENKH and the tenth as CD_TIENKHOKHAN.
    ''' </summary>
    Private Function Amounts(ByVal ParamArray values() As Decimal) As Action(Of Form)
        Return Sub(dialog)
                   Dim boxes = AllControls(dialog).OfType(Of TextBox).ToList()
                   For i As Integer = 0 To values.Length - 1
                       boxes(i).Text = values(i).ToString()
                   Next
               End Sub
    End Function

    <Fact>
    Public Sub VisitsAreLookedUpSavedWithTheirAmountsAndListedBetweenTwoDates()
        ' 999999 matches no employee, so the name box StateValue16 stays empty. 100002 fills both
        ' the name and StateValue15.
        TypeCode(_form.StateValue17, "999999")
        Assert.Equal("", _form.StateValue16.Text)
        TypeCode(_form.StateValue17, "100002")
        Assert.Equal({"Trần Thị Bình", "Phân xưởng 1"}, {_form.StateValue16.Text, _form.StateValue15.Text})
        ' StateValue19 finds no name for 100003, although other lookups on this form know that
        ' code. It does find one for 100001.
        TypeCode(_form.StateValue19, "100003")
        Assert.Equal("", _form.StateValue33.Text)
        TypeCode(_form.StateValue19, "100001")
        Assert.Equal("Nguyễn Văn An", _form.StateValue33.Text)
        _form.StateValue36.Value = New Date(2026, 3, 5)
        ' This is queued before the click because the amount dialog opens modally inside the save.
        ' The timer fills the dialog and presses OK.
        AnswerAfter(Amounts(500000, 0, 0, 0, 0, 0, 0, 0, 0, 200000), DialogResult.OK)
        ClickButton(_form.SaveButton)
        Assert.Equal({"100001", "500000", "200000"}, Query("select CD_MA_TTCD, cast(CD_TIENKH as int), cast(CD_TIENKHOKHAN as int) from CD_THAMHOI where CD_MANV = '100002' and CD_NGAY = '2026/03/05'").Rows(0).ItemArray.Select(Function(v) v.ToString))

        ' A second save for the same member, with the date unchanged, replaces the row instead of
        ' adding one. Single finds exactly one row for 100002, now holding 100004 and 700000.
        TypeCode(_form.StateValue17, "100002")
        TypeCode(_form.StateValue19, "100004")
        AnswerAfter(Amounts(700000), DialogResult.OK)
        ClickButton(_form.SaveButton)
        Assert.Equal({"100004", "700000"}, Query("select CD_MA_TTCD, cast(CD_TIENKH as int) from CD_THAMHOI where CD_MANV = '100002'").Rows.Cast(Of DataRow).Single().ItemArray.Select(Function(v) v.ToString))

        TypeCode(_form.StateValue17, "100005")
        TypeCode(_form.StateValue19, "100001")
        ' Cancel on the amount dialog stores nothing for 100005, so the table keeps its one row.
        AnswerAfter(Amounts(1), DialogResult.Cancel)
        ClickButton(_form.SaveButton)
        Assert.Equal(1, Query("select * from CD_THAMHOI").Rows.Count)

        ' A range from StateValue18 to StateValue35 that spans the visit lists it. Moving the
        ' start one day past the visit's day leaves the grid empty.
        _form.StateValue18.Value = New Date(2026, 1, 1)
        _form.StateValue35.Value = New Date(2026, 12, 31)
        ClickButton(_form.ViewButton)
        Assert.Equal(1, _form.ReportGrid.Rows.Count)
        _form.StateValue18.Value = New Date(2026, 3, 6)
        ClickButton(_form.ViewButton)
        Assert.Equal(0, _form.ReportGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub ClickingAVisitFillsItsFieldsAndExcelGetsTheList()
        ' The row inserted here carries no name for member 100003. Clicking it still shows that
        ' member's name in StateValue16, so the name comes from a lookup on the code.
        Call New PayrollConnection().Execute("insert into CD_THAMHOI (CD_MANV, CD_NGAY, CD_MA_TTCD, CD_TEN_TTCD, CD_DV_TTCD) values ('100003', '2026/05/01', '100004', 'Lê Văn Cường', 'Phân xưởng 2')")
        _form.StateValue18.Value = New Date(2026, 1, 1)
        ClickButton(_form.ViewButton)
        ClickCell(_form.ReportGrid, 0)
        Assert.Equal({"100003", "Thạch Sa Rên", "100004", "Lê Văn Cường"}, {_form.StateValue17.Text, _form.StateValue16.Text, _form.StateValue19.Text, _form.StateValue33.Text})
        ' The old file is deleted first, so ReadAllText can only see what this export wrote. The
        ' save dialog already holds this name and is accepted by the harness's default OK.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "visits.xls")
        IO.File.Delete(file)
        _form.SaveDialog.FileName = file
        ClickButton(_form.ExcelButton)
        Dim sheet = IO.File.ReadAllText(file)
        Assert.Contains("Số Thẻ ĐV", sheet)
        Assert.Contains("Thạch Sa Rên", sheet)
    End Sub

    <Fact>
    Public Sub CircumstancesAreSavedAskedBeforeReplacingCountedAndDeleted()
        ShowTab(1)
        ' NoteBox stays disabled until a code that resolves to an employee has been typed.
        Assert.False(_form.NoteBox.Enabled)
        TypeCode(_form.EmployeeCodeBox, "100003")
        Assert.Equal("Thạch Sa Rên", _form.EmployeeNameBox.Text)
        Assert.True(_form.NoteBox.Enabled)
        _form.NoteBox.Text = "Nhà dột"
        ' The test chooses no radio before the first save, and that save stores 100003 with
        ' CD_NGHEO True and CD_CANNGHEO False. Saving 100002 as near-poor adds the second row.
        ClickButton(_form.SaveButton)
        TypeCode(_form.EmployeeCodeBox, "100002")
        _form.NearPoorRadio.Checked = True
        ClickButton(_form.SaveButton)
        Assert.Equal({"True", "False", "Nhà dột"}, Query("select CD_NGHEO, CD_CANNGHEO, CD_GHICHU from CD_HOANCANH where CD_MANV = '100003'").Rows(0).ItemArray.Select(Function(v) v.ToString))

        ' Saving an existing member again asks a question. Answering No keeps the stored row, so
        ' CD_NGHEO is still True despite the near-poor choice.
        TypeCode(_form.EmployeeCodeBox, "100003")
        _form.NearPoorRadio.Checked = True
        Answer(DialogResult.No)
        ClickButton(_form.SaveButton)
        Assert.Contains(Messages, Function(m) m.Contains("Đoàn Viên Đã Được Thêm!"))
        Assert.Equal(True, Query("select CD_NGHEO from CD_HOANCANH where CD_MANV = '100003'").Rows(0)(0))

        _form.AllRadioButton.Checked = True
        ClickButton(_form.ViewButton)
        Assert.Equal(2, _form.ReportGrid.Rows.Count)
        ' With both rows listed, StateValue40 counts them as 2 and the other three counters read 1
        ' each. Under PoorRadio only 100003 is listed, and clicking it sets StateValue40 to 1.
        Assert.Equal({"2", "1", "1", "1"}, {_form.StateValue40.Text, _form.StateValue39.Text, _form.StateValue38.Text, _form.StateValue37.Text})
        _form.PoorRadio.Checked = True
        ClickButton(_form.ViewButton)
        Assert.Equal(1, _form.ReportGrid.Rows.Count)
        ClickCell(_form.ReportGrid, 0)
        Assert.Equal({"100003", "Thạch Sa Rên", "1", "1"}, {_form.EmployeeCodeBox.Text, _form.EmployeeNameBox.Text, _form.StateValue40.Text, _form.StateValue37.Text})

        ' No on the delete question removes nothing. Yes removes the clicked member's row and
        ' keeps the extra row for the same code whose CD_NAM is 2001.
        Answer(DialogResult.No)
        ClickButton(_form.DeleteButton)
        Assert.Equal(2, Query("select * from CD_HOANCANH").Rows.Count)
        Call New PayrollConnection().Execute("insert into CD_HOANCANH (CD_MANV, CD_NAM) values ('100003', '2001')")
        Answer(DialogResult.Yes)
        ClickButton(_form.DeleteButton)
        Assert.Equal({"2001"}, Query("select CD_NAM from CD_HOANCANH where CD_MANV = '100003'").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub FundContributionsAreSavedForOneTheTickedOrAllMembers()
        ShowTab(2)
        TypeCode(_form.StateValue24, "100001")
        _form.StateValue21.Text = "50000"
        _form.StateValue20.Text = "Tháng 1"
        ClickButton(_form.SaveButton)
        Assert.Equal(1, Query("select * from CD_QUYTLV where CD_MANV = '100001' and CD_GHICHU = 'Tháng 1'").Rows.Count)

        ' FetchDataButton lists five members. Ticking column 1 of rows 1 and 2 and grouping with
        ' 20000 gives those two members 20000 each, while 100001 keeps its earlier 50000.
        ClickButton(_form.FetchDataButton)
        Assert.Equal(5, _form.ReportGrid.Rows.Count)
        ClickCell(_form.ReportGrid, 1, 1)
        Assert.Equal("Trần Thị Bình", _form.StateValue23.Text)
        _form.ReportGrid.Rows(1).Cells(1).Value = True
        _form.ReportGrid.Rows(2).Cells(1).Value = True
        AnswerAfter(Amounts(20000), DialogResult.OK)
        ClickButton(_form.GroupButton)
        Assert.Equal({"100001 50000", "100002 20000", "100003 20000"},
                     Query("select CD_MANV || ' ' || cast(CD_SOTIEN as int) from CD_QUYTLV order by CD_MANV").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        ClickButton(_form.ViewButton)
        Assert.Equal(3, _form.ReportGrid.Rows.Count)
        ClickCell(_form.ReportGrid, 1)
        ' StateValue32 gets the listed row count and StateValue31 the total: 50000 + 20000 + 20000
        ' = 90000. Val reads the leading number from the box's text.
        Assert.Equal({"100002", "20000", "3", "90000"}, {_form.StateValue24.Text, Val(_form.StateValue21.Text).ToString, _form.StateValue32.Text, Val(_form.StateValue31.Text).ToString})

        ClickButton(_form.FetchDataButton)
        AnswerAfter(Amounts(10000), DialogResult.OK)
        ' AllButton with 10000 for the five fetched members leaves the table summing to 50000,
        ' which is five times 10000. The three earlier rows therefore no longer add to the total.
        ' The counters agree, showing 5 and 50000.
        ClickButton(_form.AllButton)
        Assert.Equal(50000D, Query("select sum(CD_SOTIEN) from CD_QUYTLV").Rows(0)(0))
        Assert.Equal({"5", "50000"}, {_form.StateValue32.Text, Val(_form.StateValue31.Text).ToString})
    End Sub

    <Fact>
    Public Sub EvaluationsAreListedForTheYearAndTheAmountBoxTakesDigitsOnly()
        ShowTab(3)
        _form.StateValue27.Value = New Date(2026, 6, 1)
        ClickButton(_form.ViewButton)
        ' The ratings listed for the chosen date come back in exactly this order, read from the
        ' CD_XEPLOAI column.
        Assert.Equal({"Xuất sắc", "Khá", "Tốt"}, _form.ReportGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("CD_XEPLOAI").Value))
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "evaluations.xls")
        IO.File.Delete(file)
        _form.SaveDialog.FileName = file
        ClickButton(_form.ExcelButton)
        Assert.Contains("Xuất sắc", IO.File.ReadAllText(file))
        ' StateValue21's key-press handler turns a letter into ChrW(0) and lets a digit through
        ' unchanged. The test reads both results back from the same event args.
        Dim letter As New KeyPressEventArgs("a"c)
        Raise(_form.StateValue21, "OnKeyPress", letter)
        Dim digit As New KeyPressEventArgs("7"c)
        Raise(_form.StateValue21, "OnKeyPress", digit)
        Assert.Equal({ChrW(0), "7"c}, {letter.KeyChar, digit.KeyChar})
    End Sub

End Class
