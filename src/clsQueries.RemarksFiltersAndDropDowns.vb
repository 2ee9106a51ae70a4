Partial Public Class clsQueries
    Friend Function GetRemarksToTableQueryString(ByVal SubModule As Globals.udtSubModuleInfo, ByRef querystring As String) As Boolean
        'GetRemarksToTableQueryString=True if the query was made, False if an error occurred
        Dim rs As New DataTable
        Dim fieldnames() As String, fielddatatypes() As String
        Dim fields As String, values As String, sets As String, ThisValue As String
        'the code assumes the value are numeric, and then formats them as needed in the SQL string conversion subroutine
        '  based on the requested numeric format and the datatype of the field in the table. The exception is that all values
        '  must be numerically empty before an Insert statement will be executed (a string that won't convert to a number
        '  will bomb the insert...the exception is the Remarks field, which will be skipped).  So if any of those fields
        '  contain a non-null value, the insert won't be done.  But an update will still be done if a value already exists
        '  in the table for the same SubModule and filtering fields in the remarks table.  A warning will be given
        '  to the user that there are non-numeric data....they can stop the process or just continue. But regardless,
        '  the values stored in the remarks table must be numeric, even if they reflect something like "NBP" for OBEF LHS.
        Dim AllBlank As Boolean, DoUpdate As Boolean, retlen As Integer
        Dim ThisFieldType As String, ThisLabel As String, ErrMsg As String, tempstr As String
        Dim RecordExists As Boolean
        Dim RowsAffected As Integer, index As Integer, warnuser As Integer
        Dim PhaseNameFilter As String, SeasonFilter As String
        Dim sql As String
        Dim RemarksDT As New DataTable
        Dim TableName As String = "tblRemarks"
        ErrMsg = ""
        'get field names and datatypes for the table
        GetInternalDataTypesForTable(TableName, fieldnames, fielddatatypes) 'get the fields that are going to be entered into the temp Remarks table

        PhaseNameFilter = GetPhaseFilter(SubModule, Globals.gPhaseName, False)
        SeasonFilter = GetSeasonFilter(SubModule, Globals.gSeason, False)
        'housekeeping
        'if record exists, do update, else do insert

        'define the field names and values to be shared in both insert and update
        sql = "where SubModuleID=" & SubModule.SubModuleID & " " &
        IIf(PhaseNameFilter = "" Or Not SubModule.FiltersByPhase, "", "and PhaseName=" & PhaseNameFilter) & " " &
        IIf(SeasonFilter = "", "", "and Season=" & SeasonFilter)
        querystring = "select * from " & TableName & " " & sql 'just setting up to get fields in the table
        Globals.queries.RunQuery(querystring, RemarksDT)
        RecordExists = RemarksDT.Rows.Count > 0

        AllBlank = True 'this is the default
        For index = 1 To UBound(fieldnames) 'go through each column
            'ignore enforced Filter fields for Remarks tables, not to be used
            If fieldnames(index) = "SubModuleID" Then
                values = values & "," & SubModule.SubModuleID
                fields = fields & ",[" & fieldnames(index) & "]"
            ElseIf fieldnames(index) = "PhaseName" Then
                values = values & "," & IIf(PhaseNameFilter = "" Or Not SubModule.FiltersByPhase, "''", PhaseNameFilter)
                fields = fields & ",[" & fieldnames(index) & "]"
            ElseIf fieldnames(index) = "Season" Then
                values = values & "," & IIf(SeasonFilter = "", "''", SeasonFilter)
                fields = fields & ",[" & fieldnames(index) & "]"
            Else
                ThisLabel = frmMain.GetControlValueByName(Replace(SubModule.DataTableName, "tbl", "") & IIf(SubModule.RequiresSeason, IIf(Globals.gSeason = "A", "Annual", IIf(Globals.gSeason = "S", "Summer", "Winter")), "") & fieldnames(index), IIf(InStr(1, fieldnames(index), "Remark") <> 0, "R", "") & fielddatatypes(index)) 'getthe text from the CHecked list box that corresponds to this field
                ThisValue = FormatForDBEntry(ThisLabel, CStr(fielddatatypes(index)), CStr(fieldnames(index)), tempstr, False) 'format the string value for inclusion into the SQL statement
                If tempstr <> "" Then ErrMsg = ErrMsg & tempstr & ":(" & ThisLabel & ") "
                'look for non-empty, non-zero field
                If LCase(ThisValue) <> "" And LCase(ThisValue) <> "''" And LCase(ThisValue) <> "null" And LCase(ThisValue) <> "0" Or Val(ThisValue) <> 0 Then AllBlank = False
                values = values & "," & IIf(ThisValue = "", "NULL", ThisValue) 'don't use Null.  Need to use NULL without quotes.
                fields = fields & ",[" & fieldnames(index) & "]"
                sets = sets & ",[" & fieldnames(index) & "]" & "=" & IIf(ThisValue = "", "NULL", ThisValue)
            End If
        Next

        'make sure it's ok to continue before getting on with it
        If AllBlank Then
            querystring = "delete from " & TableName & " " & sql
        Else 'else can't insert because there are non-empty values, and no values exist yet, give an error
            If ErrMsg <> "" Then 'warn if there are invalid values
                'tell the user we are going to DESTROY some fields by not including them....
                warnuser = MsgBox("Warning: Invalid data, field(s) " & ErrMsg & ".  Continuing will assume these values are blank or truncated.  Hit Cancel to abort, OK to continue.", vbOKCancel)
                If warnuser = vbCancel Then
                    querystring = ""
                    GetRemarksToTableQueryString = False
                    Exit Function
                End If
            End If
        End If

        If sets <> "" And Not AllBlank Then
            If RecordExists Then
                querystring = "UPDATE " & TableName & " " & "SET " & Mid(sets, 2) & " " & sql
            Else
                querystring = "INSERT INTO " & TableName & " (" & Mid(fields, 2) & ") " & "VALUES (" & Mid(values, 2) & ")"
            End If
        End If
        GetRemarksToTableQueryString = True 'good!
    End Function
    Friend Sub GetDeleteLinesQueryStrings(ByVal SubModule As Globals.udtSubModuleInfo, ByVal lineidlist As String, ByRef querystrings As String())
        Dim rs As New DataTable
        ReDim querystrings(3)
        If lineidlist = "" Then Exit Sub
        If SubModule.HasDefaultTable Then querystrings(1) = "delete from " & Replace(SubModule.DataTableName, "tbl", "def") & " where LineID in(" & lineidlist & ");"
        If SubModule.HasChemicalCalculations Then querystrings(2) = "delete from clcEmissionsDetail where SubModuleID=" & SubModule.SubModuleID & " and LineID in(" & lineidlist & ");"
        querystrings(3) = "delete from " & SubModule.DataTableName & " where LineID in(" & lineidlist & ");"
    End Sub
    Friend Sub GetActiveChemicalNames(ByVal SubModule As Globals.udtSubModuleInfo, ByRef ActiveChemList() As String)
        Dim sql As String
        Dim DT As New DataTable
        Dim thisrow As DataRow
        Dim x As Long
        ReDim ActiveChemList(0)
        If SubModule.HasChemicalCalculations Or SubModule.SubModuleID = 0 Then 'make it for all submodules to save some code
            sql = "select PollutantName from tblPollutants where PollutantSelection=1 "
            RunQuery(sql, DT)
            ReDim ActiveChemList(DT.Rows.Count)
            x = 0
            For Each thisrow In DT.Rows
                x = x + 1
                ActiveChemList(x) = thisrow("PollutantName") & ""
            Next
        End If
    End Sub
    Friend Function GetPhaseFilter(ByVal SubModule As Globals.udtSubModuleInfo, ByVal PhaseName As String, ByVal ReturnAsNumber As Boolean) As String
        GetPhaseFilter = If(ReturnAsNumber, "0", "")
        'formating
        If SubModule.FiltersByPhase Then
            If ReturnAsNumber Then
                GetPhaseFilter = GetPhaseNumberFromPhaseName(PhaseName)
            Else
                GetPhaseFilter = "'" & Replace(PhaseName, "'", "''") & "'"
            End If
        End If
    End Function
    Friend Function GetSeasonFilter(ByVal SubModule As Globals.udtSubModuleInfo, ByVal Season As String, ByVal ReturnAsID As Boolean) As String
        GetSeasonFilter = If(ReturnAsID, "''", "")
        'formating
        If SubModule.RequiresSeason Then
            If ReturnAsID Then
                GetSeasonFilter = Season
            Else
                GetSeasonFilter = "'" & Replace(Season, "'", "''") & "'"
            End If
        End If
    End Function
    Friend Function GetPhaseNumberFromPhaseName(ByVal PhaseName As String) As Long
        Dim x As Long
        Dim rs As New DataTable
        Dim sql As String
        For x = 1 To UBound(Globals.gSubModule)
            If Globals.gSubModule(x).RequiresPhase Then GoTo SkipIt
        Next
SkipIt:
        sql = "select PhaseNumber" & " from " & Globals.gSubModule(x).DataTableName & " where PhaseName='" & Replace(PhaseName, "'", "''") & "'"
        RunQuery(sql, rs)
        If rs.Rows.Count > 0 Then
            GetPhaseNumberFromPhaseName = rs.Rows(0).Item("PhaseNumber")
        Else
            GetPhaseNumberFromPhaseName = 0
        End If
    End Function
    Friend Function GetDropDownQueryString(ByVal DropDownTypeName As String, ByVal DoingDefaultValue As Boolean, ByVal lookupvalues() As String, ByRef retTextField As String, ByRef retValueField As String) As String
        'following code is for grid dropdown box entered
        Dim s As String, t As String
        Dim rs As New DataTable
        Dim sql As String, fieldname As String, namefield As String, filter As String
        Dim x As Integer
        If Left(DropDownTypeName, 9) = "Constant=" Then
            GetDropDownQueryString = "select " & Mid(DropDownTypeName, 10) & " as ValueField, " & Mid(DropDownTypeName, 10) & " as TextField " &
                "from (select 0 as junk) as q"
            Exit Function
        End If
        'all other standard dropdown names
        sql = "select * from sysDropDownType where dropdowntypename='" & Replace(DropDownTypeName, "'", "''") & "'" 'just use text, because whatver is sent in is the name of the control variable that holds this information about the dropdown selection
        RunQuery(sql, rs)

        If rs.Rows.Count > 0 Then 'use the data as entered
            fieldname = rs.Rows(0).Item("FieldNameForValue") & ""
            fieldname = Replace(fieldname, "SpecialCaseGetNumDays", Globals.WeekdaySensitiveNumDaysCalcString)
            fieldname = Replace(fieldname, "SpecialCaseGetEndDate", Globals.WeekdaySensitiveEndDateCalcString)

            namefield = rs.Rows(0).Item("FieldNameForText") & ""
            If namefield = "" Then namefield = fieldname
            If fieldname = "" Then fieldname = namefield

            'parse out the actual field name
            x = InStrRev(LCase(fieldname), " as ")
            If x > 0 Then
                fieldname = FormatForSQLQuery(Left(fieldname, x - 1), rs.Rows(0).Item("DDDisplayFormat"))
            Else
                fieldname = "[" & fieldname & "]"
            End If
            x = InStrRev(LCase(namefield), " as ")
            If x > 0 Then
                namefield = Left(namefield, x - 1)
            Else
                namefield = "[" & namefield & "]"
            End If


            filter = ""
            'build filter by going back in tables
            If (rs.Rows(0).Item("LookupFilter") & "") <> "" And (rs.Rows(0).Item("LookupFilter") & "") <> "ForceInnerJoin" Then 'account for inner join on previous tables' primary keys
                filter = filter & "and " & Replace(rs.Rows(0).Item("LookupFilter") & "", "ForceInnerJoin", "") & " "
            End If
            'now check for regular field name filters and index fields while adding to the filter statement
            'remember that standard fields cannot override standard index lookups
            For x = 1 To 7 'go through the standard field elements and match them if they are present
                If rs.Rows(0).Item("DataFieldName" & x) & "" <> "" Then
                    If InStr(1, lookupvalues(x), "[") = 0 Then 'no field names or expressions from the user allowed.....too messy to parse.
                        'assume these fields are present in the lookup table...just don't use anything with a "["
                        'replace the standard field name with the lookup value from the previous entry's line
                        t = Replace(fieldname, "[" & rs.Rows(0).Item("DataFieldName" & x) & "]", lookupvalues(x))
                        If t = fieldname Then t = Replace(fieldname, rs.Rows(0).Item("DataFieldName" & x) & "", lookupvalues(x))
                        fieldname = t
                        t = Replace(namefield, "[" & rs.Rows(0).Item("DataFieldName" & x) & "]", lookupvalues(x))
                        If t = namefield Then t = Replace(namefield, rs.Rows(0).Item("DataFieldName" & x) & "", lookupvalues(x))
                        namefield = t
                        'replace any references in the filter too!
                        t = Replace(filter, "[" & rs.Rows(0).Item("DataFieldName" & x) & "]", lookupvalues(x))
                        If t = filter Then t = Replace(filter, rs.Rows(0).Item("DataFieldName" & x) & "", lookupvalues(x))
                        filter = t
                    End If
                End If
            Next
            'now always add the index fields to the filter statement
            For x = 1 To 7 'go through the index values in the list of values.  the values>> = "" if we can't use that previous entry to filter for current entry.
                If rs.Rows(0).Item("IndexFieldName" & x) & "" <> "" Then
                    filter = filter & "and [" & rs.Rows(0).Item("IndexFieldName" & x) & "]=" & lookupvalues(x) & " " 'always add this
                End If
            Next
            If filter <> "" Then filter = "where " & Mid(filter, 5)
            'build the SQL based on whether or not we need extra fields to differentiate "SUM" or straight fieldnames
            If InStr(1, fieldname, "[") = 0 Then 'we have an aggregate function
                'only use elements if it doesn't have an aggregate function or if we are doing a default, because we MUST used aggregate functions
                GetDropDownQueryString = "select " & fieldname & " as ValueField, " & FormatForSQLQuery(namefield, rs.Rows(0).Item("DDDisplayFormat")) & " as TextField " &
                        "from (select 0 as junk) as q"
            Else 'standard entry field
                'check for sorting sepcial cases for default and regular lookups and build the SQL text
                t = IIf(InStr(1, fieldname, "sum(") <> 0 Or (InStr(1, fieldname, "[") = 0), "", "," & fieldname & " ") &
                    IIf(InStr(1, namefield, "sum(") <> 0 Or (InStr(1, namefield, "[") = 0), "", "," & FormatForSQLQuery(namefield, rs.Rows(0).Item("DDDisplayFormat")) & " ") &
                    IIf(((rs.Rows(0).Item("SortFields") & "") = "") Or (DoingDefaultValue), "", "," & rs.Rows(0).Item("SortFields") & " ")
                If t <> "" Then t = "group by " & Mid(t, 2)
                GetDropDownQueryString = "select " & fieldname & " as ValueField, " & FormatForSQLQuery(namefield, rs.Rows(0).Item("DDDisplayFormat")) & " as TextField " &
                        "from " & rs.Rows(0).Item("SourceTableName") & " " & filter & t &
                        IIf(((rs.Rows(0).Item("SortFields") & "") = "") Or (DoingDefaultValue), "", "order by " & rs.Rows(0).Item("SortFields"))
            End If
            retTextField = "TextField"
            retValueField = "ValueField"
        Else
            GetDropDownQueryString = ""
        End If
    End Function
    Friend Function GetRemarkQueryString(ByVal SubModule As Globals.udtSubModuleInfo)
        Dim rs As New DataTable, PhaseNameFilter As String, SeasonFilter As String, sql As String
        PhaseNameFilter = GetPhaseFilter(SubModule, Globals.gPhaseName, False)
        SeasonFilter = GetSeasonFilter(SubModule, Globals.gSeason, False)
        sql = "select Remarks from tblRemarks " & "where SubModuleID=" & SubModule.SubModuleID & " " &
        IIf(PhaseNameFilter = "" Or Not SubModule.FiltersByPhase, "", "and PhaseName=" & PhaseNameFilter & " ") &
        IIf(SeasonFilter = "", "", "and Season=" & SeasonFilter)
        Return sql
    End Function
    Friend Function IncrementTableID(ByVal SubModule As Globals.udtSubModuleInfo, Optional ByVal ResetID As Long = 0) As Long
        Dim rs As New DataTable
        Dim sql As String, rs2 As New DataTable
        sql = "select nextid from sysSubModule where SubModuleID=" & SubModule.SubModuleID
        RunQuery(sql, rs2)
        If rs2.Rows.Count <> 0 Then
            With rs2.Rows(0)
                If ResetID = 0 Then
                    IncrementTableID = Val(.Item("nextid") & "")
                    sql = "update sysSubModule set nextid=" & IncrementTableID + 1 & " where SubModuleID=" & SubModule.SubModuleID
                Else
                    IncrementTableID = ResetID
                    sql = "update sysSubModule set nextid=" & IncrementTableID & " where SubModuleID=" & SubModule.SubModuleID
                End If
                RunQuery(sql)
            End With
        Else
            IncrementTableID = 0
        End If
    End Function
End Class
