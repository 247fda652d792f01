' Stand-in for the toolbar of a control library that can't be had here, on Windows Forms' ToolBar:
' a click on one of its buttons raises that button's Click.

Public Class ButtonToolBar
    Inherits ToolBar

    Public Property Guid As Guid

    Public Sub New()
        ' The size that the designer gives it, with each caption beside its image.
        AutoSize = False
        TextAlign = ToolBarTextAlign.Right
        Appearance = ToolBarAppearance.Flat
    End Sub

    Protected Overrides Sub OnButtonClick(ByVal e As ToolBarButtonClickEventArgs)
        MyBase.OnButtonClick(e)
        CType(e.Button, ToolButton).PerformClick()
    End Sub
End Class

Public Class ToolButton
    Inherits ToolBarButton

    Public Event Click As EventHandler

    ''' <summary>Raises Click, as a click does, when the button is visible and enabled.</summary>
    Public Sub PerformClick()
        If Visible AndAlso Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
    End Sub
End Class
