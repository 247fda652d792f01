' Stand-ins for the text and date editors of a control library that can't be had here: Windows
' Forms' own boxes that also take part in ISupportInitialize, as the form's designer code expects.

''' <summary>A text box.</summary>
Public Class TextEditor
    Inherits TextBox
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>A date picker whose FormatString is the custom format it shows.</summary>
Public Class DateEditor
    Inherits DateTimePicker
    Implements ISupportInitialize

    Public Property FormatString As String
        Get
            Return CustomFormat
        End Get
        Set(ByVal value As String)
            Format = DateTimePickerFormat.Custom
            CustomFormat = value
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
