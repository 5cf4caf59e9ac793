' Stand-in for the Janus control library (Janus.Windows.GridEX.Export), which no registry serves: GridEXExporter
' writes a grid's shown rows as an Excel XML spreadsheet (SpreadsheetML 2003), which Excel and LibreOffice
' open as .xls.

Namespace Janus.Windows.GridEX.Export

    Public Class GridEXExporter
        Inherits Component

        Private Const Ss As String = "urn:schemas-microsoft-com:office:spreadsheet"

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property GridEX As Janus.Windows.GridEX.GridEX
        Public Property IncludeChildTables As Boolean

        ''' <summary>A header row of the visible captions, then the shown rows in grid order, each followed by
        ''' its child rows when IncludeChildTables is set. The stream is left open.</summary>
        Public Sub Export(stream As IO.Stream)
            Dim columns = GridEX.RootTable.VisibleColumns()
            ' When IncludeChildTables is set, only the first child table is written, one level
            ' deep, right after each parent row; Janus's exporter also writes the rest of the
            ' hierarchy.
            Dim childTable = If(IncludeChildTables, GridEX.RootTable.ChildTables.FirstOrDefault(), Nothing)
            Dim childColumns = If(childTable Is Nothing, Nothing, childTable.VisibleColumns())
            Dim settings As New Xml.XmlWriterSettings With {.Indent = True, .Encoding = New Text.UTF8Encoding(False)}
            Using writer = Xml.XmlWriter.Create(stream, settings)
                writer.WriteStartDocument()
                writer.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                writer.WriteStartElement("Workbook", Ss)
                writer.WriteAttributeString("xmlns", "ss", Nothing, Ss)
                writer.WriteStartElement("Worksheet", Ss)
                writer.WriteAttributeString("Name", Ss, "Sheet1")
                writer.WriteStartElement("Table", Ss)
                WriteRow(writer, columns.Select(Function(c) CObj(c.Caption)))
                For Each row In GridEX.GetRows()
                    WriteRow(writer, columns.Select(Function(c) row.Cells(c.Key).Value))
                    If childTable Is Nothing Then Continue For
                    For Each childRow In row.GetChildRows()
                        WriteRow(writer, childColumns.Select(Function(c) childRow.Cells(c.Key).Value))
                    Next
                Next
                writer.WriteEndDocument()
            End Using
        End Sub

        Private Shared Sub WriteRow(writer As Xml.XmlWriter, values As IEnumerable(Of Object))
            writer.WriteStartElement("Row", Ss)
            For Each value In values
                Dim number = TypeOf value Is Byte OrElse TypeOf value Is Short OrElse TypeOf value Is Integer OrElse
                             TypeOf value Is Long OrElse TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single
                writer.WriteStartElement("Cell", Ss)
                writer.WriteStartElement("Data", Ss)
                writer.WriteAttributeString("Type", Ss, If(number, "Number", "String"))
                writer.WriteString(If(number, Convert.ToString(value, Globalization.CultureInfo.InvariantCulture),
                                      If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())))
                writer.WriteEndElement()
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
        End Sub
    End Class

End Namespace
