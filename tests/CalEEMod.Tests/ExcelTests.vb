''' <summary>
''' Round-trips a DataTable through an .xls file and checks that names, column types and values come
''' back unchanged. A throwaway SQL Server Compact database is created with a tblSample table, and
''' it is assigned to the shared conn and queries globals before CreateExcelFile runs. The
''' connection is then closed, and GetExcelTables reads the workbook back into parallel name and
''' table arrays.
''' </summary>
Public Class ExcelTests

    <Fact>
    Public Sub CreateExcelFileWritesAWorkbookThatGetExcelTablesReadsBack()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        Dim engine As New SqlServerCe.SqlCeEngine With {.LocalConnectionString = "Data Source=" & IO.Path.Combine(folder, "types.sdf")}
        engine.CreateDatabase()
        conn = New SqlServerCe.SqlCeConnection With {.ConnectionString = engine.LocalConnectionString}
        conn.Open()
        queries = New clsQueries
        queries.RunQuery("CREATE TABLE [tblSample] ([Name] nvarchar(20), [Acres] float)")
        Dim table As New DataTable
        table.Columns.Add("Name")
        table.Columns.Add("Acres", GetType(Double))
        ' The embedded quote and comma in the text, and the DBNull in the Double column, test that
        ' awkward values survive the trip exactly.
        table.Rows.Add("Lot 'A', east", 1.5)
        table.Rows.Add("B", DBNull.Value)
        Dim file = IO.Path.Combine(folder, "project.xls"), names() As String = Nothing, tables() As DataTable = Nothing
        ' Slot 0 of both arrays is left empty, and the next asserts show it comes back as Nothing
        ' while slot 1 carries the sheet.
        Assert.True(New clsExcelFileHandling().CreateExcelFile(file, {"", "tblSample"}, {Nothing, table}))
        conn.Close()
        Assert.True(New clsExcelFileHandling().GetExcelTables(file, "", names, tables))
        Assert.Equal({Nothing, "tblSample"}, names)
        ' The Acres column must come back as Double, not as text.
        Assert.Equal({GetType(String), GetType(Double)}, tables(1).Columns.Cast(Of DataColumn).Select(Function(c) c.DataType))
        Assert.Equal(table.Rows.Cast(Of DataRow).Select(Function(r) r.ItemArray), tables(1).Rows.Cast(Of DataRow).Select(Function(r) r.ItemArray))
        ' Deleting recursively removes both the .sdf and the .xls; the connection must already be
        ' closed for the database file to be deleted.
        IO.Directory.Delete(folder, True)
    End Sub
End Class
