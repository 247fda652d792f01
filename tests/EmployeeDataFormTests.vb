Public Class EmployeeDataFormTests

    Private ReadOnly _main As MainForm = StartMainWindow()
    Private ReadOnly _form As EmployeeDataForm = OpenFromMenu(_main, "Chăm Lo Đoàn Viên")

    Private Sub ClickButton(ByVal button As ToolButton)
        Raise(_form.StateValue4, "OnButtonClick", New ToolBarButtonClickEventArgs(button))
    End Sub

    Private Sub ShowTab(ByVal index As Integer)
        _form.StateValue6.SelectedIndex = index
        Application.DoEvents()
    End Sub

    Private Sub TypeCode(ByVal box As TextEditor, ByVal code As String)
        box.Text = code
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.D0))
    End Sub

    <Fact>
    Public Sub OpeningTheFormShowsItsFourTabsAndSwitchingLaysEachOut()
        Assert.Equal({"Thăm Hỏi Đoàn Viên", "Hoàn Cảnh Đoàn Viên", "Quỹ Tấm Lòng Vàng", "Bình Bầu Đoàn Viên"},
                     _form.StateValue6.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
        Assert.Equal(7, _form.StateValue4.Buttons.Count)
        Assert.Equal(11, _form.IconList.Images.Count)
        Assert.False(_form.StateValue28.Visible)
        ShowTab(2)
        Assert.True(_form.StateValue28.Visible)
        ShowTab(3)
        Assert.False(_form.StateValue11.Visible)
    End Sub

End Class
