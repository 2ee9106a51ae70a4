' Stand-in for Microsoft.Reporting.WinForms (the report renderer): only the members the program calls.
' Its work comes with issue 11; until then it shows nothing.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits System.Windows.Forms.Control
        Public ReadOnly Property LocalReport As New LocalReport
        Public Sub RefreshReport()
            Throw New NotImplementedException("see issue 11")
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Event SubreportProcessing(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)
        Public Sub LoadReportDefinition(ByVal definition As Global.System.IO.Stream)
            Throw New NotImplementedException("see issue 11")
        End Sub
        Public Sub LoadSubreportDefinition(ByVal reportName As String, ByVal definition As Global.System.IO.Stream)
            Throw New NotImplementedException("see issue 11")
        End Sub
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Throw New NotImplementedException("see issue 11")
        End Sub
    End Class

    Public Class ReportParameter
        Public Sub New(ByVal name As String, ByVal value As String)
        End Sub
    End Class

    Public Class ReportDataSource
        Public Sub New(ByVal name As String, ByVal value As DataTable)
        End Sub
    End Class

    Public Class SubreportProcessingEventArgs
        Inherits EventArgs
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
    End Class

End Namespace
