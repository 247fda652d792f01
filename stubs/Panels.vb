' Stand-ins for the caption bar and the collapsible splitter of a control library that can't be
' had here, on Windows Forms' Label and Splitter.

''' <summary>A caption painted in a gradient between its two colours.</summary>
Public Class CaptionBar
    Inherits Label

    Public Property InactiveGradientHighColor As Color
    Public Property InactiveGradientLowColor As Color

    Public Sub New()
        ForeColor = Color.White
        TextAlign = ContentAlignment.MiddleLeft
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        If Width = 0 OrElse Height = 0 Then Exit Sub
        Using brush As New Drawing2D.LinearGradientBrush(ClientRectangle, InactiveGradientHighColor, InactiveGradientLowColor, 90.0F)
            e.Graphics.FillRectangle(brush, ClientRectangle)
        End Using
    End Sub
End Class

''' <summary>A splitter whose click hides or shows ControlToHide.</summary>
Public Class CollapsibleSplitter
    Inherits Splitter

    Public Property AnimationDelay As Integer
    Public Property AnimationStep As Integer
    Public Property BorderStyle3D As Border3DStyle
    Public Property ControlToHide As Control
    Public Property ExpandParentForm As Boolean
    Public Property UseAnimations As Boolean

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        If ControlToHide IsNot Nothing Then ControlToHide.Visible = Not ControlToHide.Visible
    End Sub
End Class
