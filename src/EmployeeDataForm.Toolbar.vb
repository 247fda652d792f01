' Toolbar handlers for the employee data form act on the selected tab by its index, so each button
' does different work on each tab. Save writes the current tab's inputs, clears them, reloads that
' tab's data and lays out its list, in that order. View only reloads and lays out, while Excel
' exports the report grid to a file the user picks. On the first tab, saving passes through an
' amount dialog and then updates or inserts the record depending on whether a lookup finds an
' existing row.
Partial Public Class EmployeeDataForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents AllRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents IssueDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ContentLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents CircumstanceDatePicker2 As DateEditor
    Friend WithEvents EmployeeCodeBox As TextEditor
    Friend WithEvents EmployeeCodeLabel As System.Windows.Forms.Label
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents UnitBox As TextEditor
    Friend WithEvents EmployeeNameBox As TextEditor
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel2 As System.Windows.Forms.Label
    Friend WithEvents NoteBox As TextEditor
    Friend WithEvents DeleteButton As ToolButton
    Friend WithEvents PrimaryControl As Object
    Friend WithEvents DataAccessor As Object
    ''' <summary>
    ''' Holds the rows returned by the lookup in SaveRecordAndReload; only its row count is used, to
    ''' choose between update and insert.
    ''' </summary>
    Dim _existingVisits As DataTable

    ''' <summary>
    ''' Fields are cleared after the save and before the reload, so the rebuilt list shows the
    ''' stored record and the inputs are empty. Tab 3, or any other index, does nothing here.
    ''' </summary>
    Private Sub SaveAndReload(ByVal s As Object, ByVal e As EventArgs) Handles SaveButton.Click
        Select Case TabControl.SelectedTab.Index
            Case 0
                SaveRecordAndReload()
                ClearPrimaryFields()
                LoadVisitsByDateRange()
                LayOutVisitList()
            Case 1
                SaveMember()
                ClearSecondaryFields()
                LoadHouseholdStatistics()
                LayOutCircumstanceList()
            Case 2
                SaveMemberAmount()
                ClearDetailFields()
                LoadFundMembers()
                LayOutFundList()
        End Select
    End Sub
    ''' <summary>
    ''' Unlike saving, this path changes no data; only tab 2 also enables GroupButton and AllButton
    ''' after its yearly records load.
    ''' </summary>
    Private Sub ShowList(ByVal s As Object, ByVal e As EventArgs) Handles ViewButton.Click
        Select Case TabControl.SelectedTab.Index
            Case 0
                LoadVisitsByDateRange()
                LayOutVisitList()
            Case 1
                LoadHouseholdStatistics()
                LayOutCircumstanceList()
            Case 2
                LoadYearlyRecords()
                LayOutFundList()
                GroupButton.Enabled = True
                AllButton.Enabled = True
            Case 3
                LoadElectionRecords()
                LayOutEvaluationList()
        End Select
    End Sub
    ''' <summary>
    ''' An empty grid exits before any dialog opens, and cancelling the dialog writes nothing. Tab 0
    ''' calls XuatExcel without the chosen file name, while tabs 1 to 3 pass the grid and that name
    ''' to ExcelExporter.Export.
    ''' </summary>
    Private Sub ExportGridToExcel(ByVal s As Object, ByVal ex As EventArgs) Handles ExcelButton.Click
        If ReportGrid.Rows.Count = 0 Then Exit Sub
        SaveDialog.Filter = "Excell Files(*.xls)|*.xls|All Files(*.*)|*.*"
        If SaveDialog.ShowDialog = DialogResult.OK Then
            Select Case TabControl.SelectedTab.Index
                Case 0
                    XuatExcel()
                Case 1
                    Call ExcelExporter.Export(ReportGrid, SaveDialog.FileName)
                Case 2
                    Call ExcelExporter.Export(ReportGrid, SaveDialog.FileName)
                Case 3
                    Call ExcelExporter.Export(ReportGrid, SaveDialog.FileName)
            End Select
        End If
    End Sub
    Private Sub SaveRecordAndReload()
        ' Pending grid edits are committed before the amount dialog is shown.
        ReportGrid.UpdateData()
        Dim f As New VisitAmountForm
        f.ShowDialog()
        f.Dispose()
        ' The dialog has already been shown at this point, so if either field is blank, for
        ' example an employee code with no reference value, the entered amounts are dropped.
        If StateValue17.Text = "" Or StateValue19.Text = "" Then
            Exit Sub
        Else
            ' Nothing is saved unless the dialog set its flag, so leaving the dialog without
            ' setting it discards the input.
            If f.flag = True Then
                _dataSource.MANV = StateValue17.Text
                _dataSource.MATTCD = StateValue19.Text
                _dataSource.TENTTCD = StateValue33.Text
                _dataSource.DVTTCD = StateValue34.Text
                ' The date is written as year/month/day with zero padding, so 5 March 2024 is
                ' stored as "2024/03/05" and dates compare in their order.
                _dataSource.THANG = Format(StateValue36.Value, "yyyy/MM/dd")
                ' Every amount comes from the closed dialog's fields, which keep their values after
                ' it is released.
                _dataSource.TIENKH = f.TienKH
                _dataSource.TIENTSL1 = f.TienTSL1
                _dataSource.TIENTSL2 = f.TienTSL2
                _dataSource.TIENBHXH = f.TienBHXH
                _dataSource.TIENST = f.TienST
                _dataSource.TIENNAMVIEN = f.TienNamVien
                _dataSource.TIENPHAUTHUAT = f.TienPhauThuat
                _dataSource.TIENKHHGD = f.TienKHHGD
                _dataSource.TIENDAMTANG = f.TienDamTang
                _dataSource.TIENKHOKHAN = f.TienKhoKhan
                _dataSource.CHONBANG = 1
                DataAccessor = New UnionMemberData
                ' The lookup uses the filled _dataSource; one or more returned rows leads to
                ' UpdateInfo, and zero rows leads to InsertInfo.
                _existingVisits = DataAccessor.LoadDS(_dataSource)
                If _existingVisits.Rows.Count > 0 Then
                    DataAccessor.UpdateInfo(_dataSource)
                Else
                    DataAccessor.InsertInfo(_dataSource)
                End If
            End If
        End If
    End Sub
End Class
