' Fills the shared _dataSource from the form's controls, sets CHONBANG and hands it to a fresh
' UnionMemberData, either to save member data or to load report tables into ReportGrid. The two
' save routines first call LoadDS to look for a matching row, then update when one exists and
' insert otherwise. The report routines build SqlParameter arrays from picker years or dates and
' bind the stored procedure results to the grid. Each routine overwrites only the _dataSource
' fields it uses, so the other fields keep values left by earlier calls.
Imports System.Data.SqlClient

Partial Public Class EmployeeDataForm
    Inherits Form

    Private _existingRecords As DataTable
    Private Sub SaveMember()
        ' An empty code skips the save, but whitespace-only text passes this check.
        If (EmployeeCodeBox.Text = "") Then Exit Sub

        _dataSource.MANV = EmployeeCodeBox.Text
        ' THANG receives only the picker's year as text, so each member has at most one matching
        ' record per year here.
        _dataSource.THANG = CDate(CircumstanceDatePicker2.Value).Year.ToString
        If (PoorRadio.Checked = True) Then
            _dataSource.NGHEO = 1
        Else
            _dataSource.NGHEO = 0
        End If
        If (NearPoorRadio.Checked = True) Then
            _dataSource.CANNGHEO = 1
        Else
            _dataSource.CANNGHEO = 0
        End If

        _dataSource.GHICHU = NoteBox.Text.Trim
        ' ngayphatqua gets the picker's display text, so its format follows the control's format
        ' setting.
        _dataSource.ngayphatqua = IssueDatePicker.Text
        _dataSource.CHONBANG = 2

        DataAccessor = New UnionMemberData()
        ' The row count of this lookup alone decides between update and insert, and the table
        ' stays in _existingRecords.
        _existingRecords = DataAccessor.LoadDS(_dataSource)
        If (_existingRecords.Rows.Count > 0) Then
            ' Button2 (No) is the default, so pressing Enter keeps the stored record. Answering No
            ' neither updates nor inserts.
            Dim ans As Boolean = Not (MessageBox.Show("Đoàn Viên Đã Được Thêm!. Bạn có muốn cập nhật dữ liệu của nhân viên có số thẻ " & _dataSource.MANV & " trong năm " & CDate(CircumstanceDatePicker2.Value).Year.ToString & " ?", "Thông báo", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No)
            If ans = True Then
                DataAccessor.UpdateInfo(_dataSource)
            End If
        Else
            DataAccessor.InsertInfo(_dataSource)
        End If
    End Sub
    Private Sub SaveMemberAmount()
        If (StateValue24.Text = "") Then Exit Sub
        _dataSource.MANV = StateValue24.Text
        _dataSource.THANG = CDate(StateValue25.Value).Year.ToString
        ' A blank amount is stored as 0. Other text is assigned as is, and the SOTIEN property's
        ' type governs the conversion.
        If (StateValue21.Text = "") Then
            _dataSource.SOTIEN = 0
        Else
            _dataSource.SOTIEN = StateValue21.Text.ToString

        End If
        _dataSource.GHICHU = StateValue20.Text
        _dataSource.CHONBANG = 3

        DataAccessor = New UnionMemberData()
        _existingRecords = DataAccessor.LoadDS(_dataSource)
        ' Unlike SaveMember, an existing row is overwritten without asking.
        If (_existingRecords.Rows.Count > 0) Then
            DataAccessor.UpdateInfo(_dataSource)
        Else
            DataAccessor.InsertInfo(_dataSource)
        End If
    End Sub
    Sub LoadVisitsByDateRange()
        DataAccessor = New UnionMemberData()
        ' Built as year/month/day with zero padding and sent as text, so the range compares as
        ' dates do.
        Dim TUNGAY = Format(CDate(StateValue18.Value), "yyyy/MM/dd")
        Dim DENNGAY = Format(CDate(StateValue35.Value), "yyyy/MM/dd")
        ' Both bounds go in as text rather than dates, so the procedure receives the formatted
        ' strings.
        Dim args() As SqlParameter = New SqlParameter() _
        {
        New SqlParameter("@TUNGAY", SqlDbType.Text),
        New SqlParameter("@DENNGAY", SqlDbType.Text)
        }
        args(0).Value = TUNGAY
        args(1).Value = DENNGAY

        ReportGrid.DataSource = DataAccessor.getTableProcedure_CoThamSo("LOADDS_THAMHOI_DOANVIEN", args)
    End Sub
    Sub LoadHouseholdStatistics()
        DataAccessor = New UnionMemberData()
        _dataSource.THANG = CDate(CircumstanceDatePicker2.Value).Year.ToString
        Dim args() As SqlParameter = New SqlParameter() _
       {
       New SqlParameter("@NAM", SqlDbType.Text),
       New SqlParameter("@NGHEO", SqlDbType.Bit),
       New SqlParameter("@CANNGHEO", SqlDbType.Bit),
       New SqlParameter("@ALL", SqlDbType.Bit)
       }
        args(0).Value = _dataSource.THANG
        ' Exactly one of the three bit flags is set. When neither radio is checked, @ALL=1 selects
        ' everyone.
        If (PoorRadio.Checked = True) Then
            args(1).Value = 1
            args(2).Value = 0
            args(3).Value = 0
        ElseIf (NearPoorRadio.Checked = True) Then
            args(1).Value = 0
            args(2).Value = 1
            args(3).Value = 0
        Else
            args(1).Value = 0
            args(2).Value = 0
            args(3).Value = 1
        End If

        ' The same radio choice is mirrored into _dataSource so that LoadDS with CHONBANG 5 can
        ' return the summary counts.
        _dataSource.CHONBANG = 5

        If (PoorRadio.Checked = True) Then
            _dataSource.NGHEO = True
            _dataSource.CANNGHEO = False
        ElseIf (NearPoorRadio.Checked = True) Then
            _dataSource.CANNGHEO = True
            _dataSource.NGHEO = False
        Else
            _dataSource.NGHEO = False
            _dataSource.CANNGHEO = False
        End If

        Dim dt As DataTable = DataAccessor.LoadDS(_dataSource)
        ' With no summary row, the four labels keep the counts from the previous load.
        If dt.Rows.Count > 0 Then
            StateValue40.Text = dt.Rows(0)("TONGSO").ToString
            StateValue39.Text = dt.Rows(0)("NGHEO").ToString
            StateValue38.Text = dt.Rows(0)("CANNGHEO").ToString
            StateValue37.Text = dt.Rows(0)("KHOME").ToString
        End If
        ' The grid binding uses the parameter array built above, not _dataSource.
        ReportGrid.DataSource = DataAccessor.getTableProcedure_CoThamSo("LOADDS_HOANCANH_DOANVIEN", args)
    End Sub
    Sub LoadYearlyRecords()
        DataAccessor = New UnionMemberData()
        ' The year comes from StateValue25, the same picker SaveMemberAmount uses.
        _dataSource.THANG = CDate(StateValue25.Value).Year.ToString

        Dim args() As SqlParameter = New SqlParameter() _
      {
      New SqlParameter("@NAM", SqlDbType.Text)
      }
        args(0).Value = _dataSource.THANG

        ReportGrid.DataSource = DataAccessor.getTableProcedure_CoThamSo("LOADDS_QUYTLV_DOANVIEN", args)
    End Sub
    Sub LoadElectionRecords()
        DataAccessor = New UnionMemberData()
        ' The year is taken from its own picker, StateValue27.
        _dataSource.THANG = CDate(StateValue27.Value).Year.ToString

        Dim args() As SqlParameter = New SqlParameter() _
      {
      New SqlParameter("@NAM", SqlDbType.Text)
      }
        args(0).Value = _dataSource.THANG

        ReportGrid.DataSource = DataAccessor.getTableProcedure_CoThamSo("LOADDS_BINHBAU_DOANVIEN", args)
    End Sub
    Sub LoadFundMembers()
        DataAccessor = New UnionMemberData()
        ReportGrid.DataSource = DataAccessor.getTableProcedure("LAYDL_QUYTLV_DOANVIEN")
        ' FormatGrid runs only when the bound table produced at least one row.
        If (ReportGrid.Rows.Count <= 0) Then Exit Sub
        FormatGrid()
    End Sub

End Class
