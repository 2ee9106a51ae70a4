' Moves data between files and database tables. Flat files are parsed into arrays and inserted
' into tables, tables are exported as comma-separated text, and a whole database is built from a
' design workbook. CreateDBFromDesignDocument picks the workbook with PickFileOpen, then creates
' tables from its system sheets in a fixed order. It then loads each sheet through
' FillDBTableFromDataTable, or through FillTableFromFlatFile when a sheet is empty.
' FillTableFromFlatFile relies on ReadFlatFile, which calls ProcessLine once per line. Each method
' reports success as a Boolean and shows a message box on failure, while SQL building and
' execution go through the queries helper.
Imports System.IO
Public Class clsFileHandling
  ''' <summary>
  ''' Configures and shows the dialog, then returns the chosen paths through returnfiles; the result
  ''' is True only when the first path is non-empty.
  ''' </summary>
  Friend Function PickFileOpen(ByRef DialogObject As OpenFileDialog, ByRef returnfiles() As String, Optional ByVal defaultpath As String = "", Optional ByVal caption As String = "Select File", Optional ByVal filter As String = "*", Optional ByVal multiselect As Boolean = False) As Boolean
    Dim i As Long
    Dim returnvalue As Boolean
    returnvalue = False
    DialogObject.Multiselect = multiselect
    ' The filter "*" gives "All Files (*.*)|*.*"; "csv" gives "Files Like (*.csv)|*.csv".
    DialogObject.Filter = IIf(filter = "*", "All Files", "Files Like") & " (*." & filter & ")|*." & filter
    DialogObject.InitialDirectory = defaultpath
    DialogObject.Title = caption
    DialogObject.FilterIndex = 1
    DialogObject.ValidateNames = False
    If DialogObject.ShowDialog() = DialogResult.OK Then
      returnfiles = DialogObject.FileNames
      ' When the lowercased last three characters differ from the filter, the extension is
      ' appended: with filter "csv", "C:\x\data" becomes "C:\x\data.csv", while "report.CSV" is
      ' left alone.
      For i = 0 To UBound(returnfiles)
        If LCase(Right(returnfiles(i), 3)) <> filter And filter <> "*" Then
          returnfiles(i) = returnfiles(i) & "." & filter
        End If
      Next
    Else
      ' A cancelled dialog leaves a single element holding Nothing, so the index-0 check below can
      ' still run.
      ReDim returnfiles(0)
    End If
    ' Appending "" turns Nothing into an empty string, so a cancel takes the "No File Selected"
    ' branch.
    If returnfiles(0) & "" <> "" Then
      returnvalue = True
    Else
      MsgBox("No File Selected")
    End If
    PickFileOpen = returnvalue
  End Function

  ''' <summary>
  ''' Follows the same steps as PickFileOpen, but on a SaveFileDialog.
  ''' </summary>
  Friend Function PickFileSave(ByRef DialogObject As SaveFileDialog, ByRef returnfiles() As String, Optional ByVal defaultpath As String = "", Optional ByVal caption As String = "Select File", Optional ByVal filter As String = "*", Optional ByVal multiselect As Boolean = False) As Boolean
    Dim i As Long
    Dim returnvalue As Boolean
    returnvalue = False
    DialogObject.Filter = IIf(filter = "*", "All Files", "Files Like") & " (*." & filter & ")|*." & filter
    DialogObject.InitialDirectory = defaultpath
    DialogObject.Title = caption
    DialogObject.FilterIndex = 1
    DialogObject.ValidateNames = False
    If DialogObject.ShowDialog() = DialogResult.OK Then
      returnfiles = DialogObject.FileNames
      For i = 0 To UBound(returnfiles)
        If LCase(Right(returnfiles(i), 3)) <> filter And filter <> "*" Then
          returnfiles(i) = returnfiles(i) & "." & filter
        End If
      Next
    Else
      ReDim returnfiles(0)
    End If
    If returnfiles(0) & "" <> "" Then
      returnvalue = True
    Else
      MsgBox("No File Selected")
    End If
    PickFileSave = returnvalue
  End Function

  ''' <summary>
  ''' Replaces a table's contents with the rows of a delimited file whose first line holds column
  ''' names. With no override, each file column must match exactly one table field, ignoring case,
  ''' and takes that field's internal type. With an override, each file column is inserted under its
  ''' own name with type "T500". One "insert ... select" statement is built per data row, and the
  ''' table is cleared only after every row has been formatted and any warning has been accepted.
  ''' </summary>
  Friend Function FillTableFromFlatFile(SubModule As udtSubModuleInfo, FileName As String, Optional TableNameOverride As String = "") As Boolean
    Dim FieldNameArray(), FieldTypeArray(), retVals(,), RecordEntryValues(), FieldNumberToFieldNameLink(), FieldNameToFieldTypeLink() As String
    Dim FileVals() As String
    Dim FileVals2() As String
    Dim i, j, k As Long
    Dim SQLString As String
    Dim tempstring, tempstring2, tablename As String
    Dim retvalue As Boolean
    Dim yn As Integer
    retvalue = False
    Try
      ' tempstring2 seeds the column list with LineID when the submodule has one; it is cleared
      ' later if the file supplies its own LineID column.
      If TableNameOverride = "" Then
        tablename = SubModule.DataTableName
        If SubModule.HasLineID Then
          tempstring2 = ",LineID"
        Else
          tempstring2 = ""
        End If
        queries.GetInternalDataTypesForTable(tablename, FieldNameArray, FieldTypeArray)
      Else
        tablename = TableNameOverride
        tempstring2 = ""
      End If
      If ReadFlatFile(FileName, retVals, FieldNumberToFieldNameLink) Then
        SQLString = ""
        If TableNameOverride = "" Then
          j = 0
          ' All arrays are 1-based. FieldNameToFieldTypeLink(i) holds the file column for table
          ' field i, where 0 means the field is not in the file. FileVals(k) marks the field that
          ' file column k matched, and FileVals2(k) holds that field's type code.
          ReDim FieldNameToFieldTypeLink(UBound(FieldNameArray)), FileVals(UBound(FieldNumberToFieldNameLink)), FileVals2(UBound(FieldNumberToFieldNameLink))
          For i = 1 To UBound(FieldNameArray)
            For k = 1 To UBound(FieldNumberToFieldNameLink)
              If UCase(FieldNumberToFieldNameLink(k)) = UCase(FieldNameArray(i)) Then
                ' A link that is already set means two headers, such as "Name" and "NAME", matched
                ' the same field.
                If FieldNameToFieldTypeLink(i) <> 0 Then
                  MsgBox("Error: More than one value column assigned to same field in database")
                  Exit Try
                Else
                  FieldNameToFieldTypeLink(i) = k
                  FileVals(k) = i
                  FileVals2(k) = FieldTypeArray(i)
                  If UCase(tempstring2) = UCase(FieldNumberToFieldNameLink(k)) Then tempstring2 = ""
                End If
              End If
            Next
            If FieldNameToFieldTypeLink(i) <> 0 Then
              ' Doubling ] keeps the name a single bracketed identifier: a]b becomes [a]]b].
              SQLString = SQLString & ",[" & Replace(FieldNameArray(i), "]", "]]") & "]"
            End If
          Next
          ' Every file column must land on a table field; an unmatched header aborts before
          ' anything is deleted.
          For k = 1 To UBound(FieldNumberToFieldNameLink)
            If FileVals(k) = 0 Then
              MsgBox("Error: Field " & FieldNumberToFieldNameLink(k) & " not found in the table.")
              Exit Try
            End If
          Next
        Else
          ' In override mode, each file column k maps to itself.
          ReDim FieldNameToFieldTypeLink(UBound(FieldNumberToFieldNameLink)), FileVals2(UBound(FieldNumberToFieldNameLink))
          For k = 1 To UBound(FieldNumberToFieldNameLink)
            FieldNameToFieldTypeLink(k) = k
            FileVals2(k) = "T500"
          Next
          For i = 1 To UBound(FieldNumberToFieldNameLink)
            SQLString = SQLString & ",[" & Replace(FieldNumberToFieldNameLink(i), "]", "]]") & "]"
          Next
        End If
        ' Mid drops the leading comma: ",LineID" plus ",[A],[B]" gives "insert into [tbl]
        ' (LineID,[A],[B]) select ".
        SQLString = "insert into [" & Replace(tablename, "]", "]]") & "] (" & Mid(tempstring2 & SQLString, 2) & ") select "
        tempstring = ""
        ' Slot 0 is reserved for the delete statement; data rows use 1 to UBound(retVals),
        ' matching ReadFlatFile, which keeps the header out of row 0.
        ReDim RecordEntryValues(UBound(retVals))
        ' Generated LineID values are the file row numbers 1, 2, 3, and so on, so the submodule's
        ' ID counter is advanced first.
        If tempstring2 <> "" Then queries.IncrementTableID(SubModule, UBound(retVals) + 1)
        For i = 1 To UBound(retVals)
          If tempstring2 = "" Then
            RecordEntryValues(i) = ""
          Else
            RecordEntryValues(i) = "," & CStr(i)
          End If
          ' Values follow table field order, matching the column list. FormatForDBEntry returns
          ' the SQL literal and adds the names of fields with unsuitable values to tempstring.
          For j = 1 To UBound(FieldNameToFieldTypeLink)
            If FieldNameToFieldTypeLink(j) <> 0 Then
              RecordEntryValues(i) = RecordEntryValues(i) & "," & queries.FormatForDBEntry(retVals(i, FieldNameToFieldTypeLink(j)), FileVals2(FieldNameToFieldTypeLink(j)), FieldNumberToFieldNameLink(FieldNameToFieldTypeLink(j)), tempstring, False)
            End If
          Next
          RecordEntryValues(i) = SQLString & Mid(RecordEntryValues(i), 2)
        Next
        ' MsgBox returns 6 for Yes; any other answer leaves the table untouched.
        If tempstring <> "" Then
          yn = 7
          yn = MsgBox("Warning: The following fields had at least one record where an inappropriate data type was found in the flat file: " & tempstring & ".  Continuing with the import will assume these entries are blank.  Do you wish to continue?", MsgBoxStyle.YesNo)
          If yn <> 6 Then Exit Try
        End If
        ' The delete sits at index 0, so the loop clears the table before the inserts run. The
        ' statements run one at a time, so an error part-way leaves only the rows run so far.
        RecordEntryValues(0) = "delete from [" & Replace(tablename, "]", "]]") & "]"
        For i = 0 To UBound(retVals)
          queries.RunQuery(RecordEntryValues(i), Nothing)
        Next
        retvalue = True
      End If
    Catch ex As Exception
      MsgBox("Error: " & Err.Description)
    End Try
    FillTableFromFlatFile = retvalue
  End Function

  ''' <summary>
  ''' Loads the whole file and parses each line with ProcessLine. The header's fields go to
  ''' retFieldNames(1..n), and data line i fills retArray(i, 1..n); row 0 and column 0 of retArray
  ''' stay unused. A line that fails to parse, or has more fields than the header, shows a message
  ''' and returns False.
  ''' </summary>
  Friend Function ReadFlatFile(FileName As String, ByRef retArray(,) As String, ByRef retFieldNames() As String) As Boolean
    Dim linedata(), returnarray2() As String
    Dim i As Long
    Dim retvalue As Boolean
    retvalue = False
    Try
      linedata = File.ReadAllLines(FileName)
      For i = 0 To UBound(linedata)
        If ProcessLine(linedata(i), returnarray2) Then
          If i = 0 Then
            ' When the file's last line is empty it gets no row: four lines ending in "" give rows
            ' up to index 2.
            ReDim retFieldNames(UBound(returnarray2) + 1), retArray(UBound(linedata) + IIf(linedata(UBound(linedata)) = "", -1, 0), UBound(returnarray2) + 1)
            For j As Integer = 0 To UBound(returnarray2)
              retFieldNames(j + 1) = returnarray2(j)
            Next
          Else
            ' Lines with fewer fields than the header are accepted, and their missing cells stay
            ' Nothing.
            If UBound(retArray, 2) < UBound(returnarray2) + 1 Then
              MsgBox("Too many fields " & FileName & " at line " & i + 1)
              Exit Try
            End If
            ' Skips the trailing empty line, which has no row in retArray.
            If i <= UBound(retArray) Then
              For j As Integer = 0 To UBound(returnarray2)
                retArray(i, j + 1) = returnarray2(j)
              Next
            End If
          End If
        Else
          MsgBox("Error reading " & FileName & " at line " & i + 1)
          Exit Try
        End If
      Next
      retvalue = True
    Catch ex As Exception
      MsgBox("Error: " & Err.Description)
    End Try
    ReadFlatFile = retvalue
  End Function

  ''' <summary>
  ''' Splits one line into fields, using tab as the separator or comma when the line has no tab. A
  ''' field that starts with a double quote is rebuilt from the following pieces until one ends in a
  ''' quote. Doubled quotes inside it become single ones. The result is a 0-based array sized to the
  ''' real field count.
  ''' </summary>
  Friend Function ProcessLine(linestring As String, ByRef retArray() As String) As Boolean
    Dim retvalue As Boolean
    Dim tempstringarray() As String
    Dim i, j As Long
    Dim sep As String
    retvalue = False
    Try
      sep = vbTab
      ' A line with no tab yields one piece, which triggers the comma fallback; a one-field line
      ' split by comma stays one field.
      tempstringarray = Split(linestring, vbTab)
      If UBound(tempstringarray) = 0 Then sep = ","
      If UBound(tempstringarray) = 0 Then tempstringarray = Split(linestring, ",")
      ReDim retArray(UBound(tempstringarray))
      i = 0
      ' j counts output fields from -1, so the first field lands at 0.
      j = -1
      Do While i <= UBound(tempstringarray)
        If Left(tempstringarray(i), 1) = """" Then
          j += 1
          Do While i <= UBound(tempstringarray)
            If retArray(j) <> "" Then retArray(j) = retArray(j) & sep
            ' For a,"b,c",d the pieces "b and c" are joined with the separator into "b,c" and then
            ' the outer quotes are stripped. The last character is added without replacement so
            ' the closing quote survives for the check below. A quote that is never closed pulls
            ' every remaining piece into that field.
            retArray(j) = retArray(j) & Replace(Left(tempstringarray(i), Math.Max(Len(tempstringarray(i)) - 1, 0)), """""", """") & Right(tempstringarray(i), 1)
            i += 1
            If Right(retArray(j), 1) = """" Then
              retArray(j) = Left(retArray(j), Len(retArray(j)) - 1)
              Exit Do
            End If
          Loop
          ' The inner loop stops one piece past the closing piece; stepping back offsets the outer
          ' loop's increment.
          i -= 1
          retArray(j) = Mid(retArray(j), 2)
        Else
          j += 1
          retArray(j) = tempstringarray(i)
        End If
        i += 1
      Loop
      ReDim Preserve retArray(j)
      retvalue = True
    Catch ex As Exception
      MsgBox("Error:" & Err.Description)
    End Try
    ProcessLine = retvalue
  End Function

  ''' <summary>
  ''' Writes FieldNames(1..n) as a header line, then one comma-separated line per row. Each value is
  ''' formatted by FormatForDBEntry, and single-quoted SQL literals are turned into double-quoted
  ''' text. Quoted names are written back into the caller's FieldNames array, since an array passed
  ''' ByVal still shares its elements.
  ''' </summary>
  Friend Function ExportFlatFileFromTable(FileName As String, FieldNames() As String, fielddatatype() As String, table As DataTable) As Boolean
    ' The writer is opened outside the Try, so a path that cannot be opened throws to the caller
    ' instead of showing the message box.
    Dim writer As New System.IO.StreamWriter(FileName)
    Dim returnvalue As Boolean
    Dim column As DataColumn
    Dim tempstring As String
    Dim i As Long
    Dim DataArr() As String
    returnvalue = False
    Try
      ReDim DataArr(table.Rows.Count)
      For i = 1 To UBound(FieldNames)
        If FieldNames(i).Contains("""") Then FieldNames(i) = """" & Replace(FieldNames(i), """", """""") & """"
      Next
      ' Join includes element 0. With an empty FieldNames(0) the result starts with a comma, which
      ' Mid removes.
      DataArr(0) = Mid(Join(FieldNames, ","), 2)
      writer.WriteLine(DataArr(0))
      i = 0
      For Each rw As DataRow In table.Rows
        i += 1
        For Each column In table.Columns
          ' Ordinal + 1 maps 0-based columns onto the 1-based name and type arrays, so both arrays
          ' must follow the table's column order.
          tempstring = queries.FormatForDBEntry(rw(column.Ordinal) & "", fielddatatype(column.Ordinal + 1), FieldNames(column.Ordinal + 1), "", False)
          ' 'O''Brien' becomes "O'Brien"; numbers and NULL, which do not start with a quote, pass
          ' through unchanged.
          If Left(tempstring, 1) = "'" Then tempstring = """" & Replace(Mid(tempstring, 2, Len(tempstring) - 2), "''", "'") & """"
          DataArr(i) = DataArr(i) & IIf(column.Ordinal = 0, "", ",") & tempstring
        Next
        writer.WriteLine(DataArr(i))
      Next
      writer.Close()
      returnvalue = True
    Catch ex As Exception
      MsgBox("Error: " & Err.Description)
    Finally
      writer.Close()
    End Try
    ExportFlatFileFromTable = returnvalue
  End Function

  ''' <summary>
  ''' Builds the database from a workbook chosen by the user. The first pass handles the system
  ''' sheets in the order of SystemTables. SystemTableDefinition creates tables, sysSubModule maps
  ''' IDs to data table names, and sysSubModuleFields creates each submodule's data table and then,
  ''' on a second visit, its "def" defaults table. sysIndexes adds indexes last. The second pass
  ''' loads every sheet except SystemTableDefinition into its same-named table. Afterwards, default
  ''' grouping orders and pollutant columns are set, globals are initialized, and a marker table is
  ''' written.
  ''' </summary>
  Friend Function CreateDBFromDesignDocument() As Boolean
    Dim tempstring As String
    Dim DesignBookArray() As String
    Dim PollutantNames(), PollutantDisplayNames() As String
    Dim FieldDefinitions() As udtFieldDef
    Dim MySQLTable As New System.Data.DataTable, MySQLTable2 As New DataTable
    Dim i, j, k As Long, count As Integer
    Dim yn As Integer
    Dim MySQLRow, MySQLRow2 As DataRow
    Dim calceemfac As Boolean
    Dim TableLink As udtSubModuleInfo
    Dim SubModulesByID() As udtSubModuleInfo
    Dim DesignTableNames() As String
    Dim DesignTables() As DataTable
    Dim retvalue, BuildingDefaultTables As Boolean
    Dim SQLString As String = Nothing
    ' Slot 0 is unused. sysSubModule must come before sysSubModuleFields, which looks up table
    ' names by SubModuleID. sysSubModuleFields is listed twice so its case runs once for data
    ' tables and once for default tables.
    Dim SystemTables(5) As String
    BuildingDefaultTables = False
    retvalue = False
    Try
      If PickFileOpen(frmMain.OpenFileDialog, DesignBookArray, , "Select File") Then
        xl.GetExcelTables(DesignBookArray(0), "", DesignTableNames, DesignTables)
        SystemTables(1) = "SystemTableDefinition"
        SystemTables(2) = "sysSubModule"
        SystemTables(3) = "sysSubModuleFields"
        SystemTables(4) = "sysSubModuleFields"
        SystemTables(5) = "sysIndexes"
        For count = 1 To UBound(SystemTables)
          For j = 1 To UBound(DesignTableNames)
            If Not calceemfac Or InStr(1, DesignTableNames(j), "EMFAC") = 0 Then
              If DesignTableNames(j) = SystemTables(count) Then
                Select Case SystemTables(count)
                  Case "SystemTableDefinition"
                    tempstring = ""
                    i = 0
                    For Each r As DataRow In DesignTables(j).Rows
                      i += 1
                      ' Rows must be grouped by TableName: a table is created when the name
                      ' changes, and once more after the loop for the last group.
                      If tempstring <> r.Item("TableName") Then
                        If tempstring <> "" Then
                          SQLString = queries.GetCreateTableQueryString(tempstring, FieldDefinitions)
                          queries.RunQuery(SQLString, Nothing)
                        End If
                        ' Slot 0 of FieldDefinitions stays empty; the fields themselves are
                        ' 1-based.
                        k = 0
                        ReDim FieldDefinitions(k)
                        tempstring = r.Item("TableName")
                      End If
                      k += 1
                      ReDim Preserve FieldDefinitions(k)
                      FieldDefinitions(k).fieldname = Trim(r.Item("FieldName") & "")
                      FieldDefinitions(k).fielddatatype = Trim(r.Item("DataType") & "")
                      FieldDefinitions(k).allownull = Val(r.Item("AllowNulls") & "") <> 0
                      FieldDefinitions(k).uniquefield = Val(r.Item("ForceUnique") & "")
                      FieldDefinitions(k).primarykey = Val(r.Item("PrimaryKey") & "") <> 0
                    Next
                    If tempstring <> "" Then
                      SQLString = queries.GetCreateTableQueryString(tempstring, FieldDefinitions)
                      queries.RunQuery(SQLString, Nothing)
                    End If
                  Case "sysIndexes"
                    For Each r As DataRow In DesignTables(j).Rows
                      SQLString = queries.GetCreateIndexes(r)
                      queries.RunQuery(SQLString, Nothing)
                    Next
                  Case "sysSubModule"
                    ReDim SubModulesByID(DesignTables(j).Rows.Count)
                    For Each r As DataRow In DesignTables(j).Rows
                      ' The array grows when an ID exceeds the row count: IDs 1, 2 and 10 in three
                      ' rows resize it to 10, and the unused slots keep an empty DataTableName.
                      i = Val(r.Item("SubModuleID") & "")
                      If i > UBound(SubModulesByID) Then ReDim Preserve SubModulesByID(i)
                      SubModulesByID(i).DataTableName = Trim(r.Item("DataTableName") & "")
                      SubModulesByID(i).SubModuleID = i
                    Next
                  Case "sysSubModuleFields"
                    tempstring = ""
                    i = 0
                    For Each r As DataRow In DesignTables(j).Rows
                      i += 1
                      ' Calculated fields get no column; the other rows are grouped by consecutive
                      ' submodule table name.
                      If Not ForceBoolean(r.Item("IsCalculatedField")) Then
                        If tempstring <> SubModulesByID(CInt(Val(r.Item("SubModuleID") & ""))).DataTableName Then
                          If tempstring <> "" Then
                            SQLString = queries.GetCreateTableQueryString(CStr(IIf(BuildingDefaultTables, Replace(tempstring, "tbl", "def"), tempstring)), FieldDefinitions)
                            queries.RunQuery(SQLString, Nothing)
                          End If
                          k = 0
                          ReDim FieldDefinitions(k)
                          tempstring = SubModulesByID(CInt(Val(r.Item("SubModuleID") & ""))).DataTableName
                        End If
                        ' On the default pass, only fields with a DefaultMethodName, plus LineID,
                        ' are kept. Each other field gets a "Default" prefix, and "tbl" in the
                        ' table name becomes "def": field Rate of tblX becomes DefaultRate in
                        ' defX.
                        If Not BuildingDefaultTables Or Trim(r.Item("DefaultMethodName") & "") <> "" Or Trim(r.Item("DataFieldName") & "") = "LineID" Then
                          k += 1
                          ReDim Preserve FieldDefinitions(k)
                          FieldDefinitions(k).fieldname = IIf(BuildingDefaultTables And r.Item("DataFieldName") & "" <> "LineID", "Default", "") & Trim(r.Item("DataFieldName") & "")
                          FieldDefinitions(k).fielddatatype = Trim(r.Item("DataType") & "")
                          If FieldDefinitions(k).fieldname = "LineID" Then
                            FieldDefinitions(k).primarykey = True
                            FieldDefinitions(k).uniquefield = True
                          Else
                            FieldDefinitions(k).allownull = True
                          End If
                          If Left(FieldDefinitions(k).fielddatatype, 1) = "T" Then
                            FieldDefinitions(k).fielddatatype = "nvarchar(" & Mid(FieldDefinitions(k).fielddatatype, 2) & ")"
                          ElseIf FieldDefinitions(k).fielddatatype = "I" Then
                            FieldDefinitions(k).fielddatatype = "int"
                          ElseIf FieldDefinitions(k).fielddatatype = "B" Then
                            FieldDefinitions(k).fielddatatype = "bit"
                            FieldDefinitions(k).allownull = False
                            FieldDefinitions(k).defaultvalue = "0"
                          ElseIf FieldDefinitions(k).fielddatatype = "N" Then
                            FieldDefinitions(k).fielddatatype = "float"
                          ElseIf FieldDefinitions(k).fielddatatype = "X" Then
                            FieldDefinitions(k).fielddatatype = "datetime"
                          End If
                        End If
                      End If
                    Next
                    If tempstring <> "" Then
                      SQLString = queries.GetCreateTableQueryString(CStr(IIf(BuildingDefaultTables, Replace(tempstring, "tbl", "def"), tempstring)), FieldDefinitions)
                      queries.RunQuery(SQLString, Nothing)
                    End If
                    ' Setting this flag makes the second sysSubModuleFields entry build the
                    ' default tables.
                    BuildingDefaultTables = True
                End Select
                ' Only the first sheet with a matching name is processed.
                Exit For
              End If
            End If
          Next
        Next
        For j = 1 To UBound(DesignTableNames)
          If Not calceemfac Or InStr(1, DesignTableNames(j), "EMFAC") = 0 Then
            If DesignTableNames(j) <> "SystemTableDefinition" Then
              ' A sheet that is not any submodule's data table keeps an empty link with
              ' SubModuleID 0.
              TableLink = Nothing
              For k = 1 To UBound(SubModulesByID)
                If SubModulesByID(k).DataTableName = DesignTableNames(j) Then
                  TableLink = SubModulesByID(k)
                  Exit For
                End If
              Next
              ' Only an empty sheet with no submodule link prompts for a flat file, whose result
              ' is not checked. A False from FillDBTableFromDataTable stops the whole build.
              If DesignTables(j).Rows.Count = 0 And TableLink.SubModuleID = 0 Then
                yn = MsgBox("The table " & DesignTableNames(j) & " appears empty - load from another source?", MsgBoxStyle.YesNo)
                If yn = 6 Then
                  If PickFileOpen(frmMain.OpenFileDialog, DesignBookArray, , "Select File") Then FillTableFromFlatFile(TableLink, DesignBookArray(0), DesignTableNames(j))
                End If
              Else
                If Not FillDBTableFromDataTable(TableLink, DesignTableNames(j), DesignTables(j)) Then Exit Try
              End If
            End If
          End If
        Next
        ' Computes the minimum GridFieldOrder for each non-empty DefaultValueGrouping. "Constant="
        ' fields are grouped per submodule by prefixing the SubModuleID, and they count as 999 in
        ' the minimum.
        SQLString = "select min(case when substring(DefaultMethodName,1,9)='Constant=' then 999 else gridfieldorder end) as minfieldorder, case when substring(DefaultMethodName,1,9)='Constant=' then cast(SubModuleID as nvarchar)+DefaultValueGrouping else DefaultValueGrouping end as dvg" & _
            " from sysSubModuleFields as smf inner join sysDropDownType as sddt on sddt.DropDownTypeName = smf.DropDownTypeName or sddt.DropDownTypeName = case when substring(smf.DefaultMethodName,1,9)='Constant=' then 'Constant' else smf.DefaultMethodName end where coalesce(DefaultValueGrouping,'')<>''" & _
            " group by case when substring(DefaultMethodName,1,9)='Constant=' then cast(SubModuleID as nvarchar)+DefaultValueGrouping else DefaultValueGrouping end"
        queries.RunQuery(SQLString, MySQLTable)
        ' Each field starts with its own order, and members of a group then get the group's
        ' minimum: grouped fields with orders 4 and 7 both get 4.
        SQLString = "update syssubmodulefields set defaultgroupingorder=gridfieldorder"
        queries.RunQuery(SQLString, Nothing)
        For Each r As DataRow In MySQLTable.Rows
          SQLString = "select SubModuleID,GridFieldOrder from sysSubModuleFields as smf inner join sysDropDownType as sddt on sddt.DropDownTypeName = smf.DropDownTypeName or sddt.DropDownTypeName = case when substring(smf.DefaultMethodName,1,9)='Constant=' then 'Constant' else smf.DefaultMethodName end where coalesce(DefaultValueGrouping,'')<>'' and case when substring(DefaultMethodName,1,9)='Constant=' then cast(SubModuleID as nvarchar)+DefaultValueGrouping else DefaultValueGrouping end='" & Replace(r.Item("dvg"), "'", "''") & "'"
          queries.RunQuery(SQLString, MySQLTable2)
          For Each r2 As DataRow In MySQLTable2.Rows
            SQLString = "update syssubmodulefields set defaultgroupingorder=" & r.Item("minfieldorder") & " where SubModuleID=" & r2.Item("SubModuleID") & " and GridFieldOrder=" & r2.Item("GridFieldOrder")
            queries.RunQuery(SQLString, Nothing)
          Next
        Next
        ' Each submodule with chemical calculations gets one visible, calculated numeric column
        ' per pollutant, with GridFieldOrder equal to the pollutant's index and a width of 50.
        SQLString = "select SubModuleID from sysSubModule where HasChemicalCalculations=1"
        queries.RunQuery(SQLString, MySQLTable)
        GetFullChemList(PollutantNames, PollutantDisplayNames)
        For Each r As DataRow In MySQLTable.Rows
          For i = 1 To UBound(PollutantNames)
            SQLString = "insert into sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,UserCanOverride,DefaultMethodName,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) select " & r.Item("submoduleid") & ",'" & Replace(PollutantNames(i), "'", "''") & "','" & Replace(PollutantDisplayNames(i), "'", "''") & "'," & i & ",50,'N','S4',NULL,0,NULL,0,0,NULL,1,1"
            queries.RunQuery(SQLString, Nothing)
          Next
        Next
        InitializeGlobals()
        queries.FillPollutantTable()
        ReDim FieldDefinitions(1)
        FieldDefinitions(1).fieldname = "Success"
        FieldDefinitions(1).fielddatatype = "int"
        SQLString = queries.GetCreateTableQueryString("sysSuccessfullyCreated", FieldDefinitions)
        queries.RunQuery(SQLString, Nothing)
        ' The marker row is written after every other step, so it exists only when the whole build
        ' finished.
        SQLString = "insert into sysSuccessfullyCreated (success) select 1"
        queries.RunQuery(SQLString, Nothing)
        retvalue = True
        MsgBox("Import Complete")
      End If
    Catch ex As Exception
      MsgBox(ex.ToString)
      ' i and j are the counters of whichever step failed; the If guards against a j that has run
      ' past the sheet list.
      MsgBox("Error: " & Err.Description & " while parsing row " & i & " in table " & If(j <= UBound(DesignTableNames), DesignTableNames(j), ""))
    End Try
    CreateDBFromDesignDocument = retvalue
  End Function

  ''' <summary>
  ''' Inserts a sheet's rows into a table without clearing it, matching sheet columns to the table's
  ''' columns by name. Sheet columns the table lacks can be skipped after a warning. LineID is
  ''' numbered only when the table is the submodule's data table. For tblRemarks with a nonzero
  ''' submodule, only rows carrying that SubModuleID are taken.
  ''' </summary>
  Friend Function FillDBTableFromDataTable(ByRef SubModule As udtSubModuleInfo, tablename As String, data As DataTable) As Boolean
    Dim retvalue As Boolean
    Dim retString, SQLString As String
    Dim ColumnNames(), ColumnTypes(), tqs As String
    Dim j, k As Long
    Dim count, yn As Integer
    Dim haslineid, suppresswarnings As Boolean
    Dim TempRow, tempRow2 As DataRow
    Dim column As DataColumn
    retvalue = False
    ' tblPaving is never filled; its sheet is skipped as done.
    If tablename = "tblPaving" Then Return True
    Try
      suppresswarnings = False
      ' Compacts the name and type arrays in place to columns present in the sheet, dropping
      ' LineID: table columns LineID, A, B, C with sheet columns A, C leave A and C at indexes 1
      ' and 2.
      queries.GetInternalDataTypesForTable(tablename, ColumnNames, ColumnTypes)
      k = 0
      haslineid = False
      For j = 1 To UBound(ColumnNames)
        If ColumnNames(j) = "LineID" Then
          If SubModule.DataTableName = tablename Then
            haslineid = True
          End If
        ElseIf data.Columns.Contains(ColumnNames(j)) Then
          k += 1
          ColumnNames(k) = ColumnNames(j)
          ColumnTypes(k) = ColumnTypes(j)
        End If
      Next
      ReDim Preserve ColumnNames(k), ColumnTypes(k)

      ' After a search with no match, k ends at UBound + 1. OK skips the column, and Cancel (2)
      ' returns False.
      For Each column In data.Columns
        For k = 1 To UBound(ColumnNames)
          If Trim(column.ColumnName) = Trim(ColumnNames(k)) Then Exit For
        Next
        If k > UBound(ColumnNames) Then
          count = 1
          tqs = "Warning: Could not find a place for column " & column.ColumnName & " in table " & tablename & ".  Hit Cancel to abort."
          count = MsgBox(tqs, MsgBoxStyle.OkCancel)
          If count = 2 Then Exit Try
        End If
      Next

      ' IDs are reserved before inserting; the call after the loop repeats this with the count of
      ' rows actually inserted.
      If haslineid Then queries.IncrementTableID(SubModule, data.Rows.Count + 1)
      k = 0
      For Each r As DataRow In data.Rows
        ' The empty branches accept the row; only unmatched tblRemarks rows reach Continue For.
        If tablename <> "tblRemarks" Or SubModule.SubModuleID = 0 Then
        ElseIf tablename = "tblRemarks" And SubModule.SubModuleID <> 0 And r.Item("SubModuleID") = SubModule.SubModuleID Then
        Else
          Continue For
        End If
        k = k + 1
        yn = 6
        tempRow2 = Nothing
        ' k counts inserted rows, so LineID values run from 1 to k, or 0 is passed when there is
        ' no LineID. retString receives the names of fields with invalid values.
        SQLString = queries.GetFillTableRowFromRowQueryString(r, tablename, ColumnNames, ColumnTypes, IIf(haslineid, k, 0), retString, tempRow2)
        If Not suppresswarnings And retString <> "" Then
          ' Cancel (2) aborts, leaving earlier rows inserted. No (7) continues with no further
          ' warnings, and Yes keeps warning.
          yn = MsgBox("Warning: Invalid data in table " & tablename & ", row " & k & ", field(s) " & retString & ".  Hit Cancel to abort, Yes to continue, and No to continue with suppressed warnings.", MsgBoxStyle.YesNoCancel)
          If yn = 2 Then Exit Try
          If yn = 7 Then suppresswarnings = True
        End If
        queries.RunQuery(SQLString, Nothing)
      Next
      If haslineid Then queries.IncrementTableID(SubModule, k + 1)
      retvalue = True
    Catch ex As Exception
      MsgBox(ex.ToString)
      MsgBox("Error: " & Err.Description & " while parsing row " & k & " in table " & tablename)
    End Try
    FillDBTableFromDataTable = retvalue
  End Function

End Class
