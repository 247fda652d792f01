' Writes union fund records for the selected year. One handler applies a single amount from a
' dialog to every employee in the report grid, updating or inserting each record. The other asks
' for confirmation and then deletes one employee's record through a stored procedure. Both reuse
' the shared _dataSource and DataAccessor, then reload the form's lists.
Imports System.Data.SqlClient

Partial Public Class EmployeeDataForm
    Inherits System.Windows.Forms.Form

    'Xử lý sự kiện
#Region "Sự kiện"

    'lưu
    Private Sub SaveAmountForAll(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllButton.Click
        ' Commits pending grid edits so the loop reads current cell values.
        ReportGrid.UpdateData()
        Dim form As Object = New FundAmountForm()
        form.ShowDialog()
        form.Dispose()
        ' flag is read after the dialog is disposed; only a true value runs the bulk save.
        If form.flag = True Then

            Dim I As Integer = 0
            Do While I <= ReportGrid.Rows.Count - 1

                _dataSource.CHONBANG = 3
                _dataSource.MANV = ReportGrid.Rows(I).Cells("NV_Ma").Value.ToString()
                ' Only the year is stored, so any date in 2024 gives "2024".
                _dataSource.THANG = CDate(StateValue25.Value).Year.ToString()
                _dataSource.SOTIEN = form.TienTVL
                _dataSource.GHICHU = StateValue20.Text
                DataAccessor = New UnionMemberData()
                ' kiem tra xem da ton tai du theo yeu cau moi chi cap nhat ko thi them moi
                _resultTable = DataAccessor.LoadDS(_dataSource)
                ' If a record exists for this employee and year it is updated; otherwise a new one
                ' is inserted.
                If _resultTable.Rows.Count > 0 Then
                    DataAccessor.UpdateInfo(_dataSource)
                Else

                    DataAccessor.InsertInfo(_dataSource)
                End If

                I += 1
            Loop
            ClearDetailFields()
            LoadFundMembers()
            RefreshSummary()
        End If
    End Sub
    Private Sub HandlePlaceholder(ByVal sender As Object, ByVal e As Object)
    End Sub

    Private Sub EnableNoteBox(ByVal sender As Object, ByVal e As EventArgs) Handles EmployeeCodeBox.TextChanged
        ' Any change to the employee code enables the note box.
        NoteBox.Enabled = True
    End Sub


    'bắt sự kiện click button xóa
    Private Sub DeleteCircumstance(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteButton.Click
        _dataSource.MANV = EmployeeCodeBox.Text.Trim()
        Dim parameters = New ArrayList(1)
        parameters.Add(New SqlParameter("@MANV", _dataSource.MANV))
        parameters.Add(New SqlParameter("@NAM", CDate(StateValue25.Value).Year.ToString()))
        ' Button2 (No) is the default, so pressing Enter cancels the delete.
        If MessageBox.Show("Bạn có muốn xoá dữ liệu của nhân viên có số thẻ " & _dataSource.MANV & " trong năm " & CDate(StateValue25.Value).Year.ToString() & " ?", "Thông báo", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        If DataAccessor.GoiThuTuc("SP_CD_HOANCACHDOANVIEN_D", parameters) Then
            parameters.Clear()
        End If

        LoadHouseholdStatistics()
        LoadEmployeeList()
    End Sub

#End Region
End Class
