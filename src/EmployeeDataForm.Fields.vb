Partial Public Class EmployeeDataForm
    Inherits Form

    ''' <summary>
    ''' Copies six cells of the active grid row into tab 0's boxes. FillFieldsFromActiveRow calls it
    ''' on a grid click while tab 0 is selected, and ClearPrimaryFields blanks the same six boxes.
    ''' </summary>
    Sub FillSelectedRowFields()
        ' The row is typed Object, so the Index, Cells and Value calls below are late-bound and
        ' resolved only at run time.
        Dim row As Object = ReportGrid.ActiveRow
        ' Skips when no row is active or the active row's Index is -1.
        If row IsNot Nothing AndAlso row.Index <> -1 Then
            ' The cell keys are bound column names, so renaming a column in the grid's data source
            ' means changing these strings too.
            StateValue17.Text = row.Cells.Item("CD_MANV").Value.ToString
            StateValue16.Text = row.Cells.Item("NV_Ten").Value.ToString
            StateValue15.Text = row.Cells.Item("DV_MA").Value.ToString
            StateValue19.Text = row.Cells.Item("CD_MA_TTCD").Value.ToString
            StateValue33.Text = row.Cells.Item("CD_TEN_TTCD").Value.ToString
            StateValue34.Text = row.Cells.Item("CD_DV_TTCD").Value.ToString
        End If
    End Sub


    ''' <summary>
    ''' Fills tab 1's three employee boxes from the active row, then runs a LoadDS query and shows
    ''' four counts. It shares _dataSource with LoadRowTotals, so each caller sets CHONBANG just
    ''' before its own LoadDS call.
    ''' </summary>
    Sub LoadPoorHouseholdStats()
        Dim row As Object = ReportGrid.ActiveRow
        If row IsNot Nothing AndAlso row.Index <> -1 Then
            EmployeeCodeBox.Text = row.Cells.Item("NV_Ma").Value.ToString
            EmployeeNameBox.Text = row.Cells.Item("NV_Ten").Value.ToString
            UnitBox.Text = row.Cells.Item("DV_MA").Value.ToString
            ' Sets at most one of the two flags, from whichever option button is checked; with
            ' neither checked, only CHONBANG is changed here.
            _dataSource.CHONBANG = 5
            If PoorRadio.Checked Then
                ' This method only ever sets these two flags to True.
                _dataSource.NGHEO = True
            ElseIf NearPoorRadio.Checked Then
                _dataSource.CANNGHEO = True
            End If

            ' The whole _dataSource object is passed in, and the result's TONGSO, NGHEO, CANNGHEO
            ' and KHOME columns are read below.
            Dim dt As DataTable = DataAccessor.LoadDS(_dataSource)
            ' Only the first result row is read; an empty result leaves the count boxes as they
            ' were.
            If dt.Rows.Count > 0 Then
                StateValue40.Text = dt.Rows(0)("TONGSO").ToString
                StateValue39.Text = dt.Rows(0)("NGHEO").ToString
                StateValue38.Text = dt.Rows(0)("CANNGHEO").ToString
                StateValue37.Text = dt.Rows(0)("KHOME").ToString
            End If
        End If
    End Sub



    ''' <summary>
    ''' Handles tab 2: five cells of the active row go into the detail boxes, then a query with
    ''' CHONBANG 4 fills StateValue32 from TONGSO and StateValue31 from TONGTIEN.
    ''' </summary>
    Sub LoadRowTotals()
        Dim row As Object = ReportGrid.ActiveRow
        If row IsNot Nothing AndAlso row.Index <> -1 Then
            StateValue24.Text = row.Cells.Item("NV_Ma").Value.ToString
            StateValue23.Text = row.Cells.Item("NV_Ten").Value.ToString
            StateValue22.Text = row.Cells.Item("DV_MA").Value.ToString
            ' StateValue21 is the box filtered by FilterNumericKeyPress, but text set in code
            ' raises no KeyPress, so this value is not filtered.
            StateValue21.Text = row.Cells.Item("CD_SOTIEN").Value.ToString
            StateValue20.Text = row.Cells.Item("CD_GHICHU").Value.ToString

            _dataSource.CHONBANG = 4
            Dim dt As DataTable = DataAccessor.LoadDS(_dataSource)
            ' As in LoadPoorHouseholdStats, an empty result leaves both total boxes with their
            ' earlier text.
            If dt.Rows.Count > 0 Then
                StateValue32.Text = dt.Rows(0)("TONGSO").ToString
                StateValue31.Text = dt.Rows(0)("TONGTIEN").ToString
            End If
        End If
    End Sub


    ''' <summary>
    ''' Blanks exactly the boxes FillSelectedRowFields fills, so keep the two lists in step.
    ''' </summary>
    Sub ClearPrimaryFields()
        StateValue17.Text = ""
        StateValue16.Text = ""
        StateValue15.Text = ""
        StateValue19.Text = ""
        StateValue33.Text = ""
        StateValue34.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the boxes LoadPoorHouseholdStats writes; the option buttons and the month picker are
    ''' left as they are.
    ''' </summary>
    Sub ClearSecondaryFields()
        EmployeeCodeBox.Text = ""
        EmployeeNameBox.Text = ""
        UnitBox.Text = ""
        StateValue40.Text = ""
        StateValue39.Text = ""
        StateValue38.Text = ""
        StateValue37.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the seven boxes LoadRowTotals writes.
    ''' </summary>
    Sub ClearDetailFields()
        StateValue24.Text = ""
        StateValue23.Text = ""
        StateValue22.Text = ""
        StateValue21.Text = ""
        StateValue20.Text = ""
        StateValue32.Text = ""
        StateValue31.Text = ""
    End Sub

    ''' <summary>
    ''' Each grid click reloads only the fields of the tab selected at that moment.
    ''' </summary>
    Private Sub FillFieldsFromActiveRow(sender As Object, e As EventArgs) Handles ReportGrid.CellClick
        ' Maps each tab index to its loader; tab 3 has no loader.
        Select Case TabControl.SelectedTab.Index
            Case 0
                FillSelectedRowFields()
            Case 1
                LoadPoorHouseholdStats()
            Case 2
                LoadRowTotals()
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same 0–2 mapping as the loaders, so index 3 clears nothing.
    ''' </summary>
    Private Sub ClearFieldsOnTabChange(sender As Object, e As EventArgs) Handles TabControl.Deselected
        Select Case TabControl.SelectedTab.Index
            Case 0
                ClearPrimaryFields()
            Case 1
                ClearSecondaryFields()
            Case 2
                ClearDetailFields()
        End Select
    End Sub

    ''' <summary>
    ''' Each case unbinds the grid and resets only that tab's date picker to now. Tab 2 alone shows
    ''' FetchDataButton to AllButton, and tab 3 hides SaveButton and clears no fields.
    ''' </summary>
    Private Sub ApplyTabLayout(sender As Object, e As Object) Handles TabControl.SelectedIndexChanged, Me.Load
        ' This handles both Load and SelectedIndexChanged, so the first tab gets its layout when
        ' the form opens. The e parameter is Object so that one signature fits both events.
        Select Case TabControl.SelectedTab.Index
            Case 0
                ClearPrimaryFields()
                ' The grid is unbound on every switch, and the loaders read cells by column name.
                ' The grid must therefore be bound to this tab's columns again before a click can
                ' fill the fields.
                ReportGrid.DataSource = Nothing
                SaveButton.Visible = True
                FetchDataButton.Visible = False
                GroupButton.Visible = False
                AllButton.Visible = False
                StateValue18.Value = DateTime.Now
            Case 1
                ClearSecondaryFields()
                ReportGrid.DataSource = Nothing
                SaveButton.Visible = True
                FetchDataButton.Visible = False
                GroupButton.Visible = False
                AllButton.Visible = False
                CircumstanceDatePicker2.Value = DateTime.Now
            Case 2
                ClearDetailFields()
                ReportGrid.DataSource = Nothing
                SaveButton.Visible = True
                FetchDataButton.Visible = True
                GroupButton.Visible = True
                AllButton.Visible = True
                StateValue25.Value = DateTime.Now
            ' Tab 3 has no clear method and no CellClick loader, so only its month picker is reset
            ' here.
            Case 3
                ReportGrid.DataSource = Nothing
                SaveButton.Visible = False
                FetchDataButton.Visible = False
                GroupButton.Visible = False
                AllButton.Visible = False
                StateValue27.Value = DateTime.Now

        End Select

    End Sub

    ''' <summary>
    ''' Wired only to StateValue21, the amount box that LoadRowTotals fills from CD_SOTIEN.
    ''' </summary>
    Private Sub FilterNumericKeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StateValue21.KeyPress
        ' Lets backspace (8) and '.' (46) through, and setting KeyChar to ChrW(0) drops any other
        ' key that IsNumeric rejects. Because '.' passes, "1.2.3" can still be typed.
        If (Not (Convert.ToInt32(e.KeyChar) = 8) And Not Convert.ToInt32((e.KeyChar)) = 46) Then
            If Not (IsNumeric(e.KeyChar)) Then
                e.KeyChar = ChrW(0)
            Else

            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same filter as FilterNumericKeyPress.
    ''' </summary>
    Private Sub OnNumericKeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StateValue17.KeyPress, StateValue19.KeyPress, EmployeeCodeBox.KeyPress, StateValue24.KeyPress

        ' The designer sets MaxLength 6 on StateValue17, EmployeeCodeBox and StateValue24, so
        ' those boxes take at most six digits or dots. StateValue19 has no MaxLength set. Text
        ' pasted into any of these boxes raises no KeyPress and is not filtered.
        If (Not (Convert.ToInt32(e.KeyChar) = 8) And Not Convert.ToInt32((e.KeyChar)) = 46) Then
            If Not (IsNumeric(e.KeyChar)) Then
                e.KeyChar = ChrW(0)
            Else

            End If
        Else

        End If

    End Sub

End Class
