' Stand-in for System.Data.OleDb with the Excel OLE DB provider of My.Settings.ExcelFileConnectionString (Windows
' native code; Mono's own System.Data.OleDb only throws): only the members the program calls. It reads and writes
' real .xls workbooks through NPOI. Each sheet is a table whose first row holds the column names (HDR=Yes).
Imports System.Text.RegularExpressions
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Workbook As NPOI.HSSF.UserModel.HSSFWorkbook
        Friend Changed As Boolean
        Private path As String

        ' Loads the workbook named by Data Source, or starts an empty one that the first CREATE TABLE writes.
        Public Sub Open()
            path = CStr(New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}("Data Source"))
            Try
                If IO.File.Exists(path) Then
                    Using stream As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        Workbook = New NPOI.HSSF.UserModel.HSSFWorkbook(stream)
                    End Using
                Else
                    Workbook = New NPOI.HSSF.UserModel.HSSFWorkbook
                End If
            Catch ex As Exception
                Throw New OleDbException("External table is not in the expected format (" & path & "): " & ex.Message)
            End Try
        End Sub

        ' Writes the workbook back when a statement changed it.
        Public Sub Close()
            If Changed Then
                Using stream As New IO.FileStream(path, IO.FileMode.Create)
                    Workbook.Write(stream)
                End Using
            End If
            Workbook = Nothing
            Changed = False
        End Sub

        ' The sheets as tables, named "sheet$", in name order.
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            ' This stub ignores both arguments and returns only TABLE_NAME and TABLE_TYPE. The
            ' provider honours the restrictions and also returns catalog, schema, GUID,
            ' description and date columns.
            Dim table As New DataTable
            table.Columns.Add("TABLE_NAME")
            table.Columns.Add("TABLE_TYPE")
            Dim names As New List(Of String)
            For i = 0 To Workbook.NumberOfSheets - 1
                names.Add(Workbook.GetSheetName(i) & "$")
            Next
            names.Sort(StringComparer.OrdinalIgnoreCase)
            For Each name In names
                table.Rows.Add(name, "TABLE")
            Next
            Return table
        End Function

        Friend Function Sheet(ByVal name As String) As ISheet
            Sheet = Workbook.GetSheet(name)
            If Sheet Is Nothing Then Throw New OleDbException("The table '" & name & "$' does not exist in the workbook.")
        End Function
    End Class

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String

        ' CREATE TABLE [sheet] ([col] type, ...) adds a sheet with a header row; INSERT INTO [sheet$] ([col], ...)
        ' values (...) appends a row: numbers as number cells, 'text' as text cells, null as no cell.
        Public Function ExecuteNonQuery() As Integer
            Const opts = RegexOptions.IgnoreCase Or RegexOptions.Singleline
            Dim m As Match
            Try
                m = Regex.Match(CommandText, "^\s*CREATE\s+TABLE\s+\[([^\]]+)\]\s*\((.*)\)\s*$", opts)
                If m.Success Then
                    If Connection.Workbook.GetSheet(m.Groups(1).Value) IsNot Nothing Then Throw New OleDbException("Table '" & m.Groups(1).Value & "' already exists.")
                    Dim newHeader = Connection.Workbook.CreateSheet(m.Groups(1).Value).CreateRow(0)
                    Dim columns = Regex.Matches(m.Groups(2).Value, "\[([^\]]+)\]")
                    For i = 0 To columns.Count - 1
                        newHeader.CreateCell(i).SetCellValue(columns(i).Groups(1).Value)
                    Next
                    Connection.Changed = True
                    Return 0
                End If
                m = Regex.Match(CommandText, "^\s*INSERT\s+INTO\s+\[([^\]]+)\$\]\s*\(([^)]*)\)\s*values\s*\((.*)\)\s*$", opts)
                ' This stub accepts only CREATE TABLE and INSERT INTO and throws on any other
                ' statement, unlike the Excel provider, which also runs UPDATE statements.
                If Not m.Success Then Throw New OleDbException("Syntax error in statement: " & CommandText)
                Dim sheet = Connection.Sheet(m.Groups(1).Value)
                Dim names = Regex.Matches(m.Groups(2).Value, "\[([^\]]+)\]")
                Dim values = Regex.Match(m.Groups(3).Value, "^\s*(?:(?<v>'(?:[^']|'')*'|[^,']*?)\s*,\s*)*(?<v>'(?:[^']|'')*'|[^,']*?)\s*$", opts).Groups("v").Captures
                If names.Count <> values.Count Then Throw New OleDbException("Number of query values and destination fields are not the same.")
                Dim header = sheet.GetRow(sheet.FirstRowNum)
                Dim columnIndex(names.Count - 1) As Integer, cellValues(names.Count - 1) As Object
                For i = 0 To names.Count - 1
                    Dim name = names(i).Groups(1).Value
                    Dim cell = header.Cells.Find(Function(c) String.Equals(c.ToString(), name, StringComparison.OrdinalIgnoreCase))
                    If cell Is Nothing Then Throw New OleDbException("The field '" & name & "' does not exist in '" & sheet.SheetName & "$'.")
                    columnIndex(i) = cell.ColumnIndex
                    Dim value = values(i).Value
                    If value.StartsWith("'") Then
                        cellValues(i) = Mid(value, 2, Len(value) - 2).Replace("''", "'")
                    ElseIf Not String.Equals(value, "null", StringComparison.OrdinalIgnoreCase) Then
                        cellValues(i) = Double.Parse(value, Globalization.CultureInfo.InvariantCulture)
                    End If
                Next
                Dim row = sheet.CreateRow(sheet.LastRowNum + 1)
                For i = 0 To names.Count - 1
                    If TypeOf cellValues(i) Is String Then row.CreateCell(columnIndex(i)).SetCellValue(CStr(cellValues(i)))
                    If TypeOf cellValues(i) Is Double Then row.CreateCell(columnIndex(i)).SetCellValue(CDbl(cellValues(i)))
                Next
                Connection.Changed = True
                Return 1
            Catch ex As Exception When Not TypeOf ex Is OleDbException
                Throw New OleDbException(ex.Message & " (" & CommandText & ")")
            End Try
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly selectText As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(ByVal selectCommandText As String, ByVal connection As OleDbConnection)
            selectText = selectCommandText
            Me.connection = connection
        End Sub

        ' SELECT * FROM [sheet$]: one column per header cell, typed by its cells (Double, String, DateTime or
        ' Boolean; String where they differ), and one row per sheet row below the header, blank cells DBNull.
        Public Function Fill(ByVal table As DataTable) As Integer
            Try
                ' This stub accepts only SELECT * FROM [sheet$]. The provider also takes column
                ' lists, WHERE clauses and cell ranges such as [sheet$A1:C9].
                Dim m = Regex.Match(selectText, "^\s*SELECT\s+\*\s+FROM\s+\[([^\]]+)\$\]\s*$", RegexOptions.IgnoreCase)
                If Not m.Success Then Throw New OleDbException("Syntax error in statement: " & selectText)
                Dim sheet = connection.Sheet(m.Groups(1).Value)
                Dim header = sheet.GetRow(sheet.FirstRowNum)
                If header Is Nothing Then Return 0
                Dim rows As New List(Of Object())
                For r = sheet.FirstRowNum + 1 To sheet.LastRowNum
                    Dim items(header.LastCellNum - 1) As Object
                    For c = 0 To header.LastCellNum - 1
                        items(c) = CellValue(sheet.GetRow(r)?.GetCell(c))
                    Next
                    rows.Add(items)
                Next
                For c = 0 To header.LastCellNum - 1
                    Dim column = c
                    Dim types = rows.Where(Function(v) v(column) IsNot DBNull.Value).Select(Function(v) v(column).GetType()).Distinct().ToList()
                    Dim name = If(header.GetCell(c)?.ToString(), "")
                    table.Columns.Add(If(name = "", "F" & (c + 1), name), If(types.Count = 1, types(0), GetType(String)))
                Next
                For Each items In rows
                    table.Rows.Add(items)
                Next
                Return rows.Count
            Catch ex As Exception When Not TypeOf ex Is OleDbException
                Throw New OleDbException(ex.Message & " (" & selectText & ")")
            End Try
        End Function

        Private Shared Function CellValue(ByVal cell As ICell) As Object
            Select Case If(cell Is Nothing, CellType.Blank, If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType))
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue.Value
                    Return cell.NumericCellValue
                Case CellType.String
                    Return cell.StringCellValue
                Case CellType.Boolean
                    Return cell.BooleanCellValue
                Case Else
                    Return DBNull.Value
            End Select
        End Function
    End Class

    Public Class OleDbError
        ''' <summary>
        ''' This stub keeps only Message. The library's OleDbError also exposes NativeError, Source
        ''' and SQLState.
        ''' </summary>
        Public Property Message As String
    End Class

    Public Class OleDbException
        Inherits Exception
        Public ReadOnly Property Errors As New List(Of OleDbError)

        Friend Sub New(ByVal message As String)
            MyBase.New(message)
            Errors.Add(New OleDbError With {.Message = message})
        End Sub
    End Class

End Namespace
