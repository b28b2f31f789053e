' Stand-in for Crystal Reports' engine: PrintToPrinter writes each row of the report's data source
' as one line of text to standard output instead of printing it.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Private _dataSource As DataTable

        Public Sub Load(filename As String)
            If Not File.Exists(filename) Then Throw New FileNotFoundException("Report not found", filename)
        End Sub

        Public Sub SetDataSource(dataTable As DataTable)
            _dataSource = dataTable
        End Sub

        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            For Each row As DataRow In _dataSource.Rows
                Console.WriteLine(String.Join(vbTab, row.ItemArray))
            Next
        End Sub
    End Class

End Namespace
