' Stand-in for the Crystal Reports runtime (a report renderer that is not here).
' It holds only the types and members that rptListaAziende.Designer.vb and the
' print job of frmMain use, written from those callers. There is no report file
' and no printer: PrintToPrinter writes a plain text listing of the data source's
' rows to standard output, one line a row.

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private dataSource As Object
        Private ReadOnly definition As New ReportDefinition()

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return definition
            End Get
        End Property

        Public Sub SetDataSource(dataSet As DataSet)
            dataSource = dataSet
        End Sub

        Public Sub SetDataSource(dataTable As DataTable)
            dataSource = dataTable
        End Sub

        ' The listing has no pages, so the page range is not used.
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            Dim table As DataTable = ListedTable()
            For copy As Integer = 1 To nCopies
                If table IsNot Nothing Then
                    For Each row As DataRow In table.Rows
                        If row.RowState <> DataRowState.Deleted Then
                            Console.Out.WriteLine(RowLine(row))
                        End If
                    Next
                End If
            Next
            Console.Out.Flush()
        End Sub

        ' A DataTable is listed as it is; of a DataSet, the first table that has rows.
        Private Function ListedTable() As DataTable
            If TypeOf dataSource Is DataTable Then
                Return CType(dataSource, DataTable)
            End If
            If TypeOf dataSource Is DataSet Then
                For Each table As DataTable In CType(dataSource, DataSet).Tables
                    If table.Rows.Count > 0 Then
                        Return table
                    End If
                Next
            End If
            Return Nothing
        End Function

        Private Shared Function RowLine(row As DataRow) As String
            Dim values As New List(Of String)
            For Each value As Object In row.ItemArray
                Dim text As String = Convert.ToString(value)
                If text <> "" Then
                    values.Add(text)
                End If
            Next
            Return String.Join(" | ", values)
        End Function

    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

    End Class

    Public Class ReportDefinition

        Private ReadOnly sectionList As New Sections()

        Public ReadOnly Property Sections As Sections
            Get
                Return sectionList
            End Get
        End Property

    End Class

    ' With no report file to read the sections from, a section is made the first
    ' time its index is asked for.
    Public Class Sections

        Private ReadOnly items As New List(Of Section)

        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                While items.Count <= index
                    items.Add(New Section())
                End While
                Return items(index)
            End Get
        End Property

    End Class

    Public Class Section
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class

End Namespace

Namespace CrystalDecisions.Shared

    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

End Namespace
