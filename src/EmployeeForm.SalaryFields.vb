' Keeps the form's salary totals and option panels in step with user input. After a grid cell
' edit, all earning rows are summed into a salary total and an others total, and the increment is
' derived from the formatted salary text. The menu and overtime handlers act only while _formMode
' is "ADD" or "MOD", while the two panel toggles follow their checkboxes in any mode.
Partial Public Class EmployeeForm
    Inherits System.Windows.Forms.Form

    Private Sub RecalculateTotals(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LinesGrid.CellEndEdit
        If _formMode = "ADD" Or _formMode = "MOD" Then
            ' Both totals are reset here because each edit sums every row again.
            _grossTotal = 0.0
            _othersTotal = 0
            Dim m As Integer
            For m = 0 To LinesGrid.Rows.Count - 1
                If IsDBNull(LinesGrid.Rows.Item(m).Cells("EarnAmt").Value) = False Then
                    ' Rows marked "S" add to the gross total and any other SalOth value adds to
                    ' others. For example, S rows of 1000 and 500.50 with one other row of 200
                    ' give 1500.50 and 200.
                    If LinesGrid.Rows.Item(m).Cells("SalOth").Value = "S" Then
                        ' Rows whose ET is "C" count toward neither total.
                        If LinesGrid.Rows(m).Cells("ET").Value <> "C" Then
                            ' Val reads only the leading number, so a non-numeric amount adds 0.
                            _grossTotal = _grossTotal + Val((LinesGrid.Rows.Item(m).Cells("EarnAmt").Value))
                        End If
                    Else
                        If LinesGrid.Rows(m).Cells("ET").Value <> "C" Then
                            _othersTotal = _othersTotal + Val(LinesGrid.Rows.Item(m).Cells("EarnAmt").Value)
                        End If
                    End If
                End If
            Next
            ' A zero total formats as ".00", which Val still reads as 0 for the increment below.
            SupplierTextBox.Text = Format(_grossTotal, "#.00")
            CommentTextBox.Text = Format(_othersTotal, "#.00")
            ' The increment is the gross (SupplierTextBox) minus the previous rate
            ' (InvoiceNumberTextBox), both read back from the two-decimal text (1500.50 - 200 = 1300.50).
            CustomerTextBox.Text = Format(Val(SupplierTextBox.Text) - Val(InvoiceNumberTextBox.Text), "#.00")
        End If
    End Sub

    Private Sub ToggleEsiPanel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditModeCheckBox.CheckedChanged
        If EditModeCheckBox.Checked = True Then
            ButtonPanel2.Enabled = True
        Else
            ButtonPanel2.Enabled = False
        End If
    End Sub

    Private Sub TogglePfPanel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllCheckBox.CheckedChanged
        If SelectAllCheckBox.Checked = True Then
            FilterPanel.Enabled = True
        Else
            FilterPanel.Enabled = False
        End If
    End Sub

    Private Sub SelectOvertimeFactor(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles RowContextMenu2.ItemClicked
        If _formMode = "ADD" Or _formMode = "MOD" Then
            ' The factor is the clicked item's own caption, trimmed.
            SearchTextBox.Text = e.ClickedItem.Text.Trim
        End If
    End Sub

    Private Sub OnOvertimeAllowedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHiddenCheckBox.CheckedChanged
        If _formMode = "ADD" Or _formMode = "MOD" Then
            If ShowHiddenCheckBox.Checked = True Then
                ' A limit that is already positive is kept; an empty, zero or negative one becomes
                ' 60.
                If Val(LimitTextBox.Text) <= 0 Then
                    LimitTextBox.Text = "60"
                End If
            Else
                LimitTextBox.Text = ""
            End If
        End If
    End Sub
End Class
