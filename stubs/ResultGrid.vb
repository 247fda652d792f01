' Stand-in for the data grid of a control library that can't be had here, on Windows Forms'
' DataGridView: it shows and edits its DataSource, gives its active row, and keeps the layout and
' appearance settings that the designer code makes.

''' <summary>A grid of its DataSource's rows; the current row is the active one.</summary>
Public Class ResultGrid
    Inherits DataGridView

    Public ReadOnly Property DisplayLayout As New GridLayout

    Public Sub New()
        ' Rows counts only the DataSource's rows: no row for adding, none deleted by the keyboard.
        AllowUserToAddRows = False
        AllowUserToDeleteRows = False
        ' The top of the header band is the grid's caption area, which the form's toolbar overlaps
        ' (35 pixels of it under Mono). Mono centres the column captions in the band, so the band is
        ' tall enough that they show below the toolbar.
        ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ColumnHeadersHeight = 88
    End Sub

    Public ReadOnly Property ActiveRow As DataGridViewRow
        Get
            Return CurrentRow
        End Get
    End Property

    ''' <summary>Commits the edit in progress to the DataSource.</summary>
    Public Sub UpdateData()
        EndEdit()
        If DataSource IsNot Nothing Then BindingContext(DataSource).EndCurrentEdit()
    End Sub
End Class

Public Class GridLayout
    Public Property Appearance As GridAppearance
    Public ReadOnly Property GroupByBox As New GroupByBoxLayout
    Public Property MaxColScrollRegions As Integer
    Public Property MaxRowScrollRegions As Integer
    Public ReadOnly Property Override As New GridOverride
End Class

Public Class GroupByBoxLayout
    Public Property Appearance As GridAppearance
    Public Property BandLabelAppearance As GridAppearance
    Public Property PromptAppearance As GridAppearance
End Class

Public Class GridOverride
    Public Property ActiveCellAppearance As GridAppearance
    Public Property ActiveRowAppearance As GridAppearance
    Public Property CardAreaAppearance As GridAppearance
    Public Property CellAppearance As GridAppearance
    Public Property CellPadding As Integer
    Public Property GroupByRowAppearance As GridAppearance
    Public Property HeaderAppearance As GridAppearance
    Public Property RowAppearance As GridAppearance
    Public Property TemplateAddRowAppearance As GridAppearance
End Class

Public Class GridAppearance
    Public Property BackColor As Color
    Public Property BackColor2 As Color
    Public Property BorderColor As Color
    Public Property ForeColor As Color
    Public Property TextHAlignAsString As String
End Class
