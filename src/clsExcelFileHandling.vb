' Moves data between the application's database tables and an Excel workbook through OLE DB, with
' each worksheet treated as a table. The connection string comes from the
' ExcelFileConnectionString setting, with its |ExcelFileLocation| placeholder replaced by the file
' path. PutAllTablesIntoExcel queries every submodule table plus tblRemarks and hands them to
' CreateExcelFile, which writes one sheet per table. FillAllTablesFromExcel and FillTableFromExcel
' read sheets back through GetExcelTables and pass each one to
' filehandling.FillDBTableFromDataTable. All table arrays are used from index 1, so slot 0 is left
' empty.
Imports System.Data.OleDb

Public Class clsExcelFileHandling

    ''' <summary>
    ''' Shared by CreateExcelFile and GetExcelTables; each replaces it with a new connection before
    ''' opening, and GetExcelTables sets it to Nothing when done.
    ''' </summary>
    Dim connxl As New OleDb.OleDbConnection
    
    ''' <summary>
    ''' Returns True only when every table was created and filled; False if the user declines to
    ''' overwrite or an OLE DB or invalid-operation error is shown, and other exceptions propagate
    ''' to the caller.
    ''' </summary>
    Friend Function CreateExcelFile(ByVal filename As String, ByVal tablenames() As String, ByVal tables() As DataTable) As Boolean
        Dim mycreatetablequery As New OleDbCommand
        Dim rowstring As String
        Dim rowdatatypes(), fieldnames() As String
        Dim prowcountcolumns() As Long
        Dim pi, pi2, prowcountcolumn As Long
        Dim pobjrow As DataRow
        Dim pobjcolumn As DataColumn
        Dim ptempstring As String
        Dim MsgBoxResult As MsgBoxResult
        CreateExcelFile = False
        Try
            If Dir(filename) <> "" Then
                MsgBoxResult = MsgBox("Overwrite existing workbook (" & filename & ")?", MsgBoxStyle.YesNo)
                If MsgBoxResult = MsgBoxResult.Yes Then
                    Kill(filename)
                Else : Exit Function
                End If
            End If

            System.AppDomain.CurrentDomain.SetData("ExcelFileLocation", filename)
            connxl = New OleDb.OleDbConnection
            connxl.ConnectionString = Replace(My.Settings.ExcelFileConnectionString, "|ExcelFileLocation|", filename)
            connxl.Open()

            With mycreatetablequery
                .Connection = connxl
            End With
            ' Starts at 1 because index 0 of tablenames and tables is unused.
            For pi = 1 To UBound(tablenames)
                Call queries.GetInternalDataTypesForTable(tablenames(pi), fieldnames, rowdatatypes)

                mycreatetablequery.CommandText = ""
                prowcountcolumn = 0
                ' prowcountcolumns(n) holds, for the nth DataTable column, its index in
                ' fieldnames, or 0 when the column has no internal type.
                ReDim prowcountcolumns(tables(pi).Columns.Count)
                For Each pobjcolumn In tables(pi).Columns
                    prowcountcolumn = prowcountcolumn + 1
                    ' If a match is found, Exit For leaves pi2 at that index, and the Select Case
                    ' below reads rowdatatypes(pi2) from it.
                    For pi2 = 1 To UBound(fieldnames)
                        If fieldnames(pi2) = pobjcolumn.ColumnName Then
                            prowcountcolumns(prowcountcolumn) = pi2 : Exit For
                        End If
                    Next

                    If prowcountcolumns(prowcountcolumn) = 0 Then
                        mycreatetablequery.CommandText = mycreatetablequery.CommandText & ", [" & pobjcolumn.ColumnName & "] nvarchar"
                    Else
                        ' The first letter of the internal type picks the column type, e.g. a date
                        ' column [A] and an unmatched column [B] build ", [A] float, [B]
                        ' nvarchar".
                        Select Case Left(rowdatatypes(pi2), 1)
                            Case "D", "S", "N", "B", "I" 'Date,Single field(ex. LU),Numeric,Boolean(Yes/No),Integers
                                mycreatetablequery.CommandText = mycreatetablequery.CommandText & ", [" & pobjcolumn.ColumnName & "] float"
                            Case Else 'String text, Money
                                mycreatetablequery.CommandText = mycreatetablequery.CommandText & ", [" & pobjcolumn.ColumnName & "] nvarchar"
                        End Select
                    End If

                Next

                With mycreatetablequery
                    ' Mid(...,3) removes the leading ", ", so the example becomes CREATE TABLE
                    ' [name] ([A] float, [B] nvarchar), which creates a new worksheet.
                    .CommandText = "CREATE TABLE [" & tablenames(pi) & "] (" & Mid(mycreatetablequery.CommandText, 3) & ")"
                    .ExecuteNonQuery()
                End With

                ' One INSERT per DataRow; the sheet is addressed as name$ here, unlike the bare
                ' name used by CREATE TABLE.
                For Each pobjrow In tables(pi).Rows
                    mycreatetablequery.CommandText = ""
                    rowstring = ""
                    pi2 = 0
                    For Each pobjcolumn In tables(pi).Columns
                        pi2 = pi2 + 1
                        rowstring = rowstring & ", [" & pobjcolumn.ColumnName & "] "
                        ' Each value is formatted for SQL using the internal type and field name
                        ' matched to its column above; appending "" turns a DBNull into an empty
                        ' string before CStr.
                        mycreatetablequery.CommandText = mycreatetablequery.CommandText & ", " & queries.FormatForDBEntry(CStr(pobjrow.Item(pobjcolumn.Ordinal) & ""), rowdatatypes(prowcountcolumns(pi2)), fieldnames(prowcountcolumns(pi2)), ptempstring, False)
                    Next
                    With mycreatetablequery
                        .CommandText = "INSERT INTO [" & tablenames(pi) & "$] (" & Mid(rowstring, 3) & ") values (" & Mid(mycreatetablequery.CommandText, 3) & ")"
                        .ExecuteNonQuery()
                    End With
                Next
            Next
            CreateExcelFile = True
        Catch ex As OleDb.OleDbException
            Dim currentError As OleDb.OleDbError
            ' An OLE DB exception can carry several provider errors, and each gets its own message
            ' box.
            For Each currentError In ex.Errors
                MsgBox(currentError.Message)
            Next
        Catch ex As InvalidOperationException
            MsgBox(ex.Message)
        Finally
            mycreatetablequery = Nothing
            If Not connxl Is Nothing Then
                connxl.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Fills tablenames and tables from index 1 with every worksheet, or only the one whose name
    ''' equals specifictable when that is not empty, and trims both arrays to the count found.
    ''' </summary>
    Public Function GetExcelTables(ByRef filename As String, ByVal specifictable As String, ByRef tablenames() As String, ByRef tables() As DataTable) As Boolean
        Dim acm As New OleDbCommand
        Dim myDataAdapter As OleDbDataAdapter
        Dim mydatatable As DataTable
        Dim sheetRow As Object
        Dim irow As Long
        mydatatable = New DataTable
        GetExcelTables = False
        Try
            ' A missing file is reported and the function returns False without opening a
            ' connection.
            If Dir(filename) = "" Then : MsgBox(filename & " doesn't exist.") : Exit Function : End If
            System.AppDomain.CurrentDomain.SetData("ExcelFileLocation", filename)
            connxl = New OleDb.OleDbConnection
            connxl.ConnectionString = Replace(My.Settings.ExcelFileConnectionString, "|ExcelFileLocation|", filename)
            connxl.Open()

            With acm
                .Connection = connxl
            End With

            ' Lists all objects of type TABLE, which include worksheets and any named ranges.
            mydatatable = connxl.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
            ReDim tablenames(mydatatable.Rows.Count)
            ReDim tables(mydatatable.Rows.Count)
            irow = 0
            For Each sheetRow In mydatatable.Rows
                If specifictable = "" Or _
                    specifictable = Left(sheetRow("TABLE_NAME"), Len(sheetRow("TABLE_NAME")) - 1) Then
                    ' Keeps only names whose first "$" is the last character: "Sheet1$" passes,
                    ' "a$b$" (first $ at 2, length 4) does not.
                    If InStr(1, sheetRow("table_name"), "$") = Len(sheetRow("table_name")) Then
                        irow = irow + 1
                        tablenames(irow) = Left(sheetRow("TABLE_NAME"), Len(sheetRow("TABLE_NAME")) - 1)
                        myDataAdapter = New OleDbDataAdapter("SELECT * FROM [" & tablenames(irow) & "$]", connxl)
                        Dim columncount As Integer = mydatatable.Columns.Count
                        tables(irow) = New DataTable
                        myDataAdapter.Fill(tables(irow))
                    End If
                End If
            Next
            ' Shrinks both arrays to the last filled index; with no matching sheet they keep only
            ' slot 0, which callers test with UBound > 0.
            ReDim Preserve tablenames(irow), tables(irow)
            GetExcelTables = True
        Catch ex As OleDb.OleDbException
            Dim currentError As OleDb.OleDbError
            For Each currentError In ex.Errors
                MsgBox(currentError.Message)
            Next
        Catch ex As InvalidOperationException
            MsgBox(ex.Message)
        Finally
            If Not acm.Connection Is Nothing Then
                acm.Connection.Close()
            End If
            acm = Nothing
            If Not connxl Is Nothing Then
                connxl.Close()
            End If
            connxl = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Loads the sheet named after the submodule's data table, then its remarks sheet, into the
    ''' database; returns False if reading the file fails, the sheet is missing, or any fill fails.
    ''' </summary>
    Friend Function FillTableFromExcel(ByVal SubModule As udtSubModuleInfo, ByVal filename As String) As Boolean
        FillTableFromExcel = False
        Dim tableName() As String
        Dim tables() As DataTable

        If GetExcelTables(filename, SubModule.DataTableName, tableName, tables) Then
            ' UBound above 0 means at least one matching sheet was read, since slot 0 is never
            ' filled.
            If UBound(tables) > 0 Then
                For pi = 1 To UBound(tables)
                    ' Exit For leaves the loop, so a tblPaving sheet and any after it are not
                    ' loaded.
                    If tableName(pi) = "tblPaving" Then Exit For ' if factor is paving, skip to next file
                    If Not filehandling.FillDBTableFromDataTable(SubModule, tableName(pi), tables(pi)) Then Exit Function
                Next
                ' The submodule's remarks come from the file's tblRemarks sheet, when it has one.
                If SubModule.HasRemarks AndAlso GetExcelTables(filename, "tblRemarks", tableName, tables) AndAlso UBound(tables) > 0 Then
                    If Not filehandling.FillDBTableFromDataTable(SubModule, tableName(1), tables(1)) Then Exit Function
                End If
            Else : MsgBox("Table " & SubModule.DataTableName & " could not be found in the file: " & filename) : Exit Function
            End If
        Else : Exit Function
        End If
        FillTableFromExcel = True
    End Function

    ''' <summary>
    ''' Reads every sheet once, then looks for one sheet per submodule plus tblRemarks; a missing
    ''' sheet only produces a warning, but a failed fill stops the function and returns False.
    ''' </summary>
    Friend Function FillAllTablesFromExcel(ByVal filename As String) As Boolean
        FillAllTablesFromExcel = False
        Dim tableName() As String
        Dim tables() As DataTable
        Dim pSubModule As udtSubModuleInfo
        Dim pi2, pi As Long
        Dim TableName2 As String
        If GetExcelTables(filename, "", tableName, tables) Then
            ' The pass one beyond the last submodule index handles tblRemarks.
            For pi = 1 To UBound(gSubModule) + 1
                If pi = UBound(gSubModule) + 1 Then
                    TableName2 = "tblRemarks"
                Else
                    TableName2 = gSubModule(pi).DataTableName
                End If
                If Not TableName2 = "tblPaving" Then
                    ' Linear search by name; when nothing matches the loop ends with pi2 =
                    ' UBound(tables) + 1, which the next test treats as not found.
                    For pi2 = 1 To UBound(tables)
                        If TableName2 = tableName(pi2) Then Exit For
                    Next
                    If pi2 <= UBound(tables) Then
                        If pi = UBound(gSubModule) + 1 Then
                            ' The remarks table is filled with pSubModule, which is declared above
                            ' but never assigned here.
                            If Not filehandling.FillDBTableFromDataTable(pSubModule, tableName(pi2), tables(pi2)) Then Exit Function
                        Else
                            If Not filehandling.FillDBTableFromDataTable(gSubModule(pi), tableName(pi2), tables(pi2)) Then Exit Function
                        End If
                    Else : MsgBox("Warning: Table " & TableName2 & " could not be found in the file: " & filename)
                    End If
                End If
            Next
        Else : Exit Function
        End If
        FillAllTablesFromExcel = True
    End Function
    ''' <summary>
    ''' Builds one DataTable per submodule plus a final tblRemarks table from database queries, then
    ''' writes them all to the workbook through CreateExcelFile, returning its result.
    ''' </summary>
    Friend Function PutAllTablesIntoExcel(ByVal filename As String) As Boolean
        Dim mydatatable As New DataTable, fieldnames(), datatypes(), TableName(), SQL, FromFields As String
        Dim i2, i As Long
        Dim objrow As DataRow
        Dim tables() As DataTable
        PutAllTablesIntoExcel = False
        Try
            ReDim TableName(UBound(gSubModule) + 1)
            ReDim tables(UBound(gSubModule) + 1)
            For i = 1 To UBound(gSubModule) + 1
                If TableName(i) = "tblPaving" Then Exit For
                If i = UBound(gSubModule) + 1 Then
                    TableName(i) = "tblRemarks"
                    ' Remarks columns come from the internal type list, with type "N" switched to
                    ' "I" before formatting, rather than from sysSubModuleFields.
                    Call queries.GetInternalDataTypesForTable(TableName(i), fieldnames, datatypes)
                    SQL = ""
                    For i2 = 1 To UBound(fieldnames)
                        If datatypes(i2) = "N" Then datatypes(i2) = "I"
                        SQL = SQL & "," & queries.FormatForSQLQuery(TableName(i) & ".[" & fieldnames(i2) & "]", datatypes(i2)) & " as [" & fieldnames(i2) & "]"
                    Next
                    SQL = "select " & Mid(SQL, 2) & " from " & TableName(i) & " order by SubModuleID,PhaseName,Season"
                    tables(i) = New DataTable
                    Call queries.RunQuery(SQL, tables(i))
                Else
                    TableName(i) = gSubModule(i).DataTableName
                    ' The loop index doubles as the SubModuleID; only non-calculated fields that
                    ' are visible, or that are one of the listed phase, season, pollutant and
                    ' coating-date fields, are exported, in grid order.
                    SQL = "select DataFieldName,DisplayFormatType from sysSubModuleFields where SubModuleID=" & i & " and IsCalculatedField=0 and (IsVisible=1 or DataFieldName in('PhaseNumber','PhaseName','Season','PollutantName','ArchitecturalCoatingStartDate','ArchitecturalCoatingEndDate')) order by GridFieldOrder"
                    Call queries.RunQuery(SQL, mydatatable)
                    SQL = ""
                    For Each objrow In mydatatable.Rows
                        SQL = SQL & "," & queries.FormatForSQLQuery(gSubModule(i).DataTableName & ".[" & objrow("DataFieldName") & "]", objrow("DisplayFormatType")) & " as [" & objrow("DataFieldName") & "]"
                    Next
                    ' tblConstructionPhase is joined to reach the phase type, except when it is
                    ' itself the submodule's table and is already in the FROM clause.
                    If gSubModule(i).RequiresPhase And gSubModule(i).DataTableName <> "tblConstructionPhase" Then
                        FromFields = gSubModule(i).DataTableName & " left join tblConstructionPhase on tblConstructionPhase.PhaseName=" & gSubModule(i).DataTableName & ".PhaseName"
                    Else : FromFields = gSubModule(i).DataTableName
                    End If
                    ' lkpPhaseType supplies DisplayOrder for the phase-based sort below.
                    If gSubModule(i).RequiresPhase Then FromFields = FromFields & " left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType"
                    ' Sort fields are qualified to avoid ambiguity across the joins, e.g.
                    ' "PhaseDisplayOrder,LineID" on tblX becomes "order by
                    ' lkpPhaseType.DisplayOrder,tblX.LineID".
                    SQL = "select " & Mid(SQL, 2) & " from " & FromFields & " " & IIf(gSubModule(i).SortFields <> "", "order by " & Replace(Replace(gSubModule(i).SortFields, "LineID", gSubModule(i).DataTableName & ".LineID"), "PhaseDisplayOrder", "lkpPhaseType.DisplayOrder"), "")
                    tables(i) = New DataTable
                    Call queries.RunQuery(SQL, tables(i))
                End If
            Next
            PutAllTablesIntoExcel = CreateExcelFile(filename, TableName, tables)
        Catch ex As Exception
            ' If the failure happens after the loop, i is past the last index and the message
            ' names no table.
            MsgBox("Error: " & Err.Description & " while processing table " & If(i <= UBound(TableName), TableName(i), "") & ".")
        End Try
    End Function
End Class
