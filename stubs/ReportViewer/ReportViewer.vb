' Stand-in for Microsoft.Reporting.WinForms (the report viewer control and its local report), a
' renderer of .rdlc layouts that can't run here. Only the members the program calls. It keeps what
' the program hands it (the layout's file name, the subreport names, the data sources, the parameters)
' and, on RefreshReport, raises SubreportProcessing once for each subreport, then shows the
' parameters and every data table it was given, one tab each under the data source's name, so the
' numbers can be read. It does not evaluate the layouts.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits System.Windows.Forms.UserControl
        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub

        Public Sub RefreshReport()
            Dim pages As New TabControl With {.Dock = DockStyle.Fill, .Multiline = True}
            Dim parameters As New DataTable("Parameters")
            parameters.Columns.Add("Name")
            parameters.Columns.Add("Value")
            For Each p In LocalReport.Parameters
                parameters.Rows.Add(p.Name, p.Value)
            Next
            pages.TabPages.Add(Page(LocalReport.ReportName & " - Parameters", parameters))
            For Each source In LocalReport.DataSources
                pages.TabPages.Add(Page(source.Name, source.Value))
            Next
            For Each subreport In LocalReport.ProcessSubreports()
                For Each source In subreport.DataSources
                    pages.TabPages.Add(Page(subreport.ReportPath & ": " & source.Name, source.Value))
                Next
            Next
            Do While Controls.Count > 0
                Controls(0).Dispose()
            Loop
            Controls.Add(pages)
        End Sub

        Private Function Page(ByVal title As String, ByVal table As DataTable) As TabPage
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = table}
            ' Columns are fitted to their text when the page is first shown.
            AddHandler grid.VisibleChanged, Sub() grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            Page = New TabPage(title & " (" & If(table Is Nothing, 0, table.Rows.Count) & ")")
            Page.Controls.Add(grid)
        End Function
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Event SubreportProcessing(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)
        Friend ReportName As String = ""
        Friend ReadOnly Subreports As New List(Of String)
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Sub LoadReportDefinition(ByVal definition As Global.System.IO.Stream)
            ReportName = If(TypeOf definition Is Global.System.IO.FileStream, Global.System.IO.Path.GetFileName(CType(definition, Global.System.IO.FileStream).Name.Replace("\", "/")), "")
        End Sub

        Public Sub LoadSubreportDefinition(ByVal reportName As String, ByVal definition As Global.System.IO.Stream)
            Subreports.Add(reportName)
        End Sub

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p In parameters
                Me.Parameters.RemoveAll(Function(q) q.Name = p.Name)
                Me.Parameters.Add(p)
            Next
        End Sub

        ' One event per loaded subreport, in load order; returns what each handler supplied.
        Friend Function ProcessSubreports() As List(Of SubreportProcessingEventArgs)
            ProcessSubreports = New List(Of SubreportProcessingEventArgs)
            For Each subreport In Subreports
                Dim e As New SubreportProcessingEventArgs(subreport)
                RaiseEvent SubreportProcessing(Me, e)
                ProcessSubreports.Add(e)
            Next
        End Function
    End Class

    Public Class ReportParameter
        Friend ReadOnly Name As String
        Friend ReadOnly Value As String
        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Friend ReadOnly Name As String
        Friend ReadOnly Value As DataTable
        Public Sub New(ByVal name As String, ByVal value As DataTable)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class SubreportProcessingEventArgs
        Inherits EventArgs
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Friend ReadOnly ReportPath As String
        Friend Sub New(ByVal reportPath As String)
            Me.ReportPath = reportPath
        End Sub
    End Class

End Namespace
