Imports System.Xml

' Stand-in for the grid-to-Excel exporter of a library that can't be had here: it writes the grid's
' columns and rows as an Excel XML spreadsheet, which Excel opens.

Public Class GridExporter

    Private Const Spreadsheet As String = "urn:schemas-microsoft-com:office:spreadsheet"

    Public Sub Export(ByVal grid As DataGridView, ByVal fileName As String)
        Using writer = XmlWriter.Create(fileName, New XmlWriterSettings With {.Indent = True})
            writer.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
            writer.WriteStartElement("Workbook", Spreadsheet)
            writer.WriteStartElement("Worksheet", Spreadsheet)
            writer.WriteAttributeString("Name", Spreadsheet, "Sheet1")
            writer.WriteStartElement("Table", Spreadsheet)
            WriteRow(writer, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) CObj(c.HeaderText)))
            For Each row As DataGridViewRow In grid.Rows
                WriteRow(writer, row.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
            Next
            writer.WriteEndDocument()
        End Using
    End Sub

    Private Sub WriteRow(ByVal writer As XmlWriter, ByVal values As IEnumerable(Of Object))
        writer.WriteStartElement("Row", Spreadsheet)
        For Each value In values
            writer.WriteStartElement("Cell", Spreadsheet)
            writer.WriteStartElement("Data", Spreadsheet)
            Dim isNumber = TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Integer OrElse TypeOf value Is Long
            writer.WriteAttributeString("Type", Spreadsheet, If(isNumber, "Number", "String"))
            writer.WriteString(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
            writer.WriteEndElement()
            writer.WriteEndElement()
        Next
        writer.WriteEndElement()
    End Sub
End Class
