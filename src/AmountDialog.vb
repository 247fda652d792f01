''' <summary>
''' A dialog that asks for amounts, one box a caption. OK sets flag and the amounts (Accept); Cancel
''' leaves flag False.
''' </summary>
Public Class AmountDialog
    Inherits Form

    Public flag As Boolean
    Private ReadOnly _boxes As New List(Of TextBox)

    Public Sub New(ByVal title As String, ByVal ParamArray captions() As String)
        Text = title
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        Dim layout As New TableLayoutPanel With {.ColumnCount = 2, .AutoSize = True, .Padding = New Padding(8)}
        For Each caption In captions
            Dim box As New TextBox With {.Width = 150}
            layout.Controls.Add(New Label With {.Text = caption, .AutoSize = True, .Anchor = AnchorStyles.Left})
            layout.Controls.Add(box)
            _boxes.Add(box)
        Next
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
        Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
        AddHandler ok.Click, Sub()
                                 flag = True
                                 Accept()
                             End Sub
        layout.Controls.Add(ok)
        layout.Controls.Add(cancel)
        Controls.Add(layout)
        AcceptButton = ok
        CancelButton = cancel
    End Sub

    ''' <summary>The amount typed into the box of the index-th caption.</summary>
    Protected ReadOnly Property Amount(ByVal index As Integer) As Decimal
        Get
            Return CDec(Val(_boxes(index).Text))
        End Get
    End Property

    ''' <summary>Takes the typed amounts when OK is clicked.</summary>
    Protected Overridable Sub Accept()
    End Sub

End Class
