' Looks up union members by a six-character code typed into one of four code boxes, filling the
' name and unit boxes beside it from the first row of SP_LOAD_DOANVIEN_THEOMA, and runs the fund
' tab's fetch and bulk-amount buttons. Each key-up handler wipes its box once it grows past six
' characters, queries at exactly six, and on an empty box clears its group of fields and reloads
' that tab's list. The shared _dataSource carries the code, year, amount, note and table selector
' CHONBANG into DataAccessor. The layout helpers caption ReportGrid's columns from name/caption
' pairs and set which buttons each tab shows.
Imports System.Data.SqlClient
Partial Public Class EmployeeDataForm
    Inherits Form

    ''' <summary>
    ''' Holds the LoadDS result for one ticked row in SaveAmountForTicked, where it decides between
    ''' update and insert; each ticked row overwrites it.
    ''' </summary>
    Dim _resultTable As DataTable
#Region "Textbox change Event"
    Private Sub HandleLeaderCodeKeyUp(sender As Object, e As KeyEventArgs) Handles StateValue19.KeyUp
        ' Typing a seventh character wipes the box. TextLength is then 0, so the empty-box branch
        ' below runs in the same event and resets the visits tab.
        If StateValue19.TextLength > 6 Then
            StateValue19.Text = ""
        End If
        ' Only an exact six-character code is looked up. The code is also written to
        ' _dataSource.MANV, which the save paths read later.
        If StateValue19.TextLength = 6 Then
            _dataSource.MANV = StateValue19.Text
            DataAccessor = New UnionMemberData
            Dim params As SqlParameter() = {New SqlParameter("@NV_MA", SqlDbType.Text)}
            params(0).Value = _dataSource.MANV
            Dim dt As DataTable = DataAccessor.getTableProcedure_CoThamSo("SP_LOAD_DOANVIEN_THEOMA", params)
            ' A Nothing result falls through to the empty-box check, which is false at six
            ' characters, so the fields stay as they are.
            If dt IsNot Nothing Then
                If dt.Rows.Count > 0 Then
                    ' The leader box is filled only when the member's CD_CHUCVUDOAN equals "Tổ
                    ' Trưởng". For any other position it returns, leaving the typed code and
                    ' leaving the name and unit boxes untouched.
                    If dt.Rows.Item(0).Item("CD_CHUCVUDOAN").ToString = "Tổ Trưởng" Then
                        StateValue19.Text = dt.Rows.Item(0).Item("NV_Ma").ToString
                        StateValue33.Text = dt.Rows.Item(0).Item("NV_Ten").ToString
                        StateValue34.Text = dt.Rows.Item(0).Item("DV_MA").ToString
                    Else
                        Return
                    End If
                Else
                    ' An unknown code clears the primary fields and returns before the empty-box
                    ' reload.
                    ClearPrimaryFields()
                    Return
                End If
            End If
        End If


        ' Reached when the box was emptied by the user or by the over-length wipe. It resets the
        ' fields, reloads the visits by date range and restores the visits tab's buttons.
        If StateValue19.TextLength = 0 Then
            ClearPrimaryFields()
            LoadVisitsByDateRange()
            ShowVisitButtons()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the leader lookup but with no position check. Any member found fills
    ''' StateValue16 and StateValue15.
    ''' </summary>
    Private Sub HandleMemberCodeKeyUp(sender As Object, e As KeyEventArgs) Handles StateValue17.KeyUp
        If StateValue17.TextLength > 6 Then
            StateValue17.Text = ""
        End If
        If StateValue17.TextLength = 6 Then
            _dataSource.MANV = StateValue17.Text
            DataAccessor = New UnionMemberData
            Dim params As SqlParameter() = {New SqlParameter("@NV_MA", SqlDbType.Text)}
            params(0).Value = _dataSource.MANV
            Dim dt As DataTable = DataAccessor.getTableProcedure_CoThamSo("SP_LOAD_DOANVIEN_THEOMA", params)
            If dt IsNot Nothing Then
                If dt.Rows.Count > 0 Then
                    StateValue17.Text = dt.Rows.Item(0).Item("NV_Ma").ToString
                    StateValue16.Text = dt.Rows.Item(0).Item("NV_Ten").ToString
                    StateValue15.Text = dt.Rows.Item(0).Item("DV_MA").ToString
                Else
                    ClearPrimaryFields()
                    Return
                End If
            End If
        End If


        If StateValue17.TextLength = 0 Then
            ClearPrimaryFields()
            LoadVisitsByDateRange()
            ShowVisitButtons()
        End If
    End Sub
    Private Sub HandleCircumstanceCodeKeyUp(sender As Object, e As KeyEventArgs) Handles EmployeeCodeBox.KeyUp
        If EmployeeCodeBox.TextLength > 6 Then
            EmployeeCodeBox.Text = ""
        End If
        If EmployeeCodeBox.TextLength = 6 Then
            _dataSource.MANV = EmployeeCodeBox.Text
            DataAccessor = New UnionMemberData
            Dim params As SqlParameter() = {New SqlParameter("@NV_MA", SqlDbType.Text)}
            params(0).Value = _dataSource.MANV
            Dim dt As DataTable = DataAccessor.getTableProcedure_CoThamSo("SP_LOAD_DOANVIEN_THEOMA", params)
            If dt IsNot Nothing Then
                If dt.Rows.Count > 0 Then
                    EmployeeCodeBox.Text = dt.Rows.Item(0).Item("NV_Ma").ToString
                    EmployeeNameBox.Text = dt.Rows.Item(0).Item("NV_Ten").ToString
                    UnitBox.Text = dt.Rows.Item(0).Item("DV_MA").ToString
                Else
                    ClearSecondaryFields()
                    Return
                End If
            End If
        End If


        ' An empty code on the circumstances tab clears its fields, reloads the household
        ' statistics and resets the note and issue date.
        If EmployeeCodeBox.TextLength = 0 Then
            ClearSecondaryFields()
            LoadHouseholdStatistics()
            ResetDetails()
        End If
    End Sub
    Private Sub HandleFundCodeKeyUp(s As Object, e As KeyEventArgs) Handles StateValue24.KeyUp
        If StateValue24.TextLength > 6 Then
            StateValue24.Text = ""
        End If
        If StateValue24.TextLength = 6 Then
            _dataSource.MANV = StateValue24.Text
            DataAccessor = New UnionMemberData
            Dim params As SqlParameter() = {New SqlParameter("@NV_MA", SqlDbType.Text)}
            params(0).Value = _dataSource.MANV
            Dim qt As DataTable = DataAccessor.getTableProcedure_CoThamSo("SP_LOAD_DOANVIEN_THEOMA", params)
            If qt IsNot Nothing Then
                If qt.Rows.Count > 0 Then
                    StateValue24.Text = qt.Rows.Item(0).Item("NV_Ma").ToString
                    StateValue23.Text = qt.Rows.Item(0).Item("NV_Ten").ToString
                    StateValue22.Text = qt.Rows.Item(0).Item("DV_MA").ToString
                Else
                    ClearDetailFields()
                    Return
                End If
            End If
        End If


        ' An empty code on the fund tab clears the detail fields, reloads the yearly records and
        ' shows all four fund buttons.
        If StateValue24.TextLength = 0 Then
            ClearDetailFields()
            LoadYearlyRecords()
            ShowFundButtons()
        End If
    End Sub
#End Region
    Private Sub FetchFundMembers(sender As Object, e As EventArgs) Handles FetchDataButton.Click
        ' Unbinds the old table before LoadFundMembers rebinds the grid. The two bulk buttons are
        ' enabled only after a fetch.
        ReportGrid.DataSource = Nothing
        LoadFundMembers()
        GroupButton.Enabled = True
        AllButton.Enabled = True
    End Sub
    Private Sub SaveAmountForTicked(sender As Object, e As EventArgs) Handles GroupButton.Click
        ReportGrid.UpdateData()
        ' Declared As Object, so flag and TienTVL are resolved late at run time.
        Dim frm As Object = New FundAmountForm
        frm.ShowDialog()
        frm.Dispose()
        ' Rows are saved only when the dialog sets flag to True.
        If frm.flag = True Then

            For i As Integer = 0 To ReportGrid.Rows.Count - 1
                ' Cells(1) is the tick column that FormatGrid converts to Boolean. Unticked rows
                ' are skipped.
                If ReportGrid.Rows(i).Cells(1).Value = True Then
                    ' CHONBANG 3 makes LoadDS look up this member's record for the year. If any
                    ' row comes back it is updated, otherwise inserted, so saving twice never
                    ' makes a duplicate.
                    _dataSource.CHONBANG = 3
                    _dataSource.MANV = ReportGrid.Rows(i).Cells("NV_Ma").Value.ToString
                    ' Only the year is kept. A picker date in 2023 stores "2023" in THANG.
                    _dataSource.THANG = CType(StateValue25.Value, Date).Year.ToString
                    _dataSource.SOTIEN = frm.TienTVL
                    _dataSource.GHICHU = StateValue20.Text
                    DataAccessor = New UnionMemberData
                    _resultTable = DataAccessor.LoadDS(_dataSource)
                    If _resultTable.Rows.Count > 0 Then
                        DataAccessor.UpdateInfo(_dataSource)
                    Else
                        DataAccessor.InsertInfo(_dataSource)
                    End If
                End If
            Next
            ' After all ticked rows are saved, the list is reloaded so the grid shows the new
            ' amounts.
            ClearDetailFields()
            LoadFundMembers()
            ShowFundButtons()
        End If
    End Sub
#Region "Grid layout and buttons"
    ''' <summary>
    ''' Lays out the result grid: read-only columns sized to their contents, captioned from the
    ''' pairs of column name and caption.
    ''' </summary>
    Private Sub LayOutGrid(ByVal ParamArray captions() As String)
        ' Every column is made read-only first; FormatGrid re-enables column 1 after this runs.
        For Each column As DataGridViewColumn In ReportGrid.Columns
            column.ReadOnly = True
        Next
        ' Step 2 walks the pairs: captions(i) is a column name and captions(i + 1) its header.
        ' Names the grid lacks are skipped, so a list may name columns a given query does not
        ' return.
        For i As Integer = 0 To captions.Length - 1 Step 2
            If ReportGrid.Columns.Contains(captions(i)) Then ReportGrid.Columns(captions(i)).HeaderText = captions(i + 1)
        Next
        ReportGrid.AutoResizeColumns()
    End Sub

    ''' <summary>The visits list.</summary>
    Sub LayOutVisitList()
        LayOutGrid("CD_MANV", "Số Thẻ ĐV", "NV_Ten", "Tên ĐV", "DV_MA", "Đơn Vị", "CD_MA_TTCD", "Số Thẻ TTCĐ",
                   "CD_TEN_TTCD", "Tên TTCĐ", "CD_DV_TTCD", "Đơn Vị TTCĐ", "CD_NGAY", "Ngày")
    End Sub

    ''' <summary>The circumstances list.</summary>
    Sub LayOutCircumstanceList()
        LayOutGrid("NV_Ma", "Mã NV", "NV_Ten", "Tên NV", "DV_MA", "Đơn Vị", "CD_NGHEO", "Nghèo", "CD_CANNGHEO", "Cận Nghèo",
                   "CD_GHICHU", "Ghi chú", "CD_NGAYPHATQUA", "Ngày phát quà")
    End Sub

    ''' <summary>The fund's lists, with their tick column.</summary>
    Sub LayOutFundList()
        FormatGrid()
    End Sub

    ''' <summary>The evaluations list.</summary>
    Sub LayOutEvaluationList()
        LayOutGrid("NV_Ma", "Mã NV", "NV_Ten", "Tên NV", "DV_MA", "Đơn Vị", "CD_XEPLOAI", "Xếp Loại", "CD_GHICHU", "Ghi Chú")
    End Sub

    ''' <summary>
    ''' Lays out a fund list: its column 1 becomes a tick box (Boolean), the one column that can be
    ''' edited, which Nhóm reads.
    ''' </summary>
    Sub FormatGrid()
        Dim table As DataTable = ReportGrid.DataSource
        If table Is Nothing Then Exit Sub
        ' A DataColumn's type can be changed only while its table has no rows. So the schema is
        ' cloned, column 1 is switched to Boolean on the empty clone, and the rows are imported,
        ' which converts their values.
        If table.Columns(1).DataType IsNot GetType(Boolean) Then
            Dim ticks As DataTable = table.Clone()
            ticks.Columns(1).DataType = GetType(Boolean)
            For Each row As DataRow In table.Rows
                ticks.ImportRow(row)
            Next
            ReportGrid.DataSource = ticks
        End If
        LayOutGrid("NV_Ma", "Mã NV", "CD_CHON", "Chọn", "NV_Ten", "Tên NV", "DV_MA", "Đơn Vị", "CD_SOTIEN", "Số Tiền", "CD_GHICHU", "Ghi Chú")
        ' This must come after LayOutGrid, which has just made every column read-only, so the tick
        ' column is the only editable one.
        ReportGrid.Columns(1).ReadOnly = False
    End Sub

    ''' <summary>The visits list to the file chosen in SaveDialog.</summary>
    Sub XuatExcel()
        ExcelExporter.Export(ReportGrid, SaveDialog.FileName)
    End Sub

    ''' <summary>The visits tab's buttons, as ApplyTabLayout sets them.</summary>
    Sub ShowVisitButtons()
        SaveButton.Visible = True
        FetchDataButton.Visible = False
        GroupButton.Visible = False
        AllButton.Visible = False
    End Sub

    ''' <summary>The fund tab's buttons, as ApplyTabLayout and FetchFundMembers set them.</summary>
    Sub ShowFundButtons()
        SaveButton.Visible = True
        FetchDataButton.Visible = True
        GroupButton.Visible = True
        AllButton.Visible = True
        GroupButton.Enabled = True
        AllButton.Enabled = True
    End Sub

    ''' <summary>The circumstance details that the member's code does not fill.</summary>
    Sub ResetDetails()
        NoteBox.Text = ""
        ' The issue date defaults to the current moment.
        IssueDatePicker.Value = DateTime.Now
    End Sub

    ''' <summary>The fund's count and total for the year.</summary>
    Sub RefreshSummary()
        ' CHONBANG 4 asks LoadDS for the year's TONGSO and TONGTIEN. It uses whatever DataAccessor
        ' is already assigned, so a lookup or load must have set one. With no rows, the two labels
        ' keep their previous values.
        _dataSource.THANG = CDate(StateValue25.Value).Year.ToString
        _dataSource.CHONBANG = 4
        Dim dt As DataTable = DataAccessor.LoadDS(_dataSource)
        If dt.Rows.Count > 0 Then
            StateValue32.Text = dt.Rows(0)("TONGSO").ToString
            StateValue31.Text = dt.Rows(0)("TONGTIEN").ToString
        End If
    End Sub

    ''' <summary>The circumstances list after a delete: laid out, the deleted member's fields cleared.</summary>
    Sub LoadEmployeeList()
        LayOutCircumstanceList()
        ' Clears the code, name and unit boxes directly rather than through ClearSecondaryFields.
        EmployeeCodeBox.Text = ""
        EmployeeNameBox.Text = ""
        UnitBox.Text = ""
        ResetDetails()
    End Sub
#End Region
End Class
