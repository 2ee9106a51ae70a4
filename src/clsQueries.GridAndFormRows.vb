' Builds SQL text that saves one grid row or one form's values to a submodule's data table or its
' default table, and reads column metadata from the schema and system tables. It also builds the
' query that finds which fields a dropdown or field change cascades to. The array-filling routines
' size their arrays to the row count and fill from index 1, leaving slot 0 unused. The two save
' builders expect parallel 1-based arrays in that same shape. Shared state comes from globals (the
' current season, the cascade-processed list, the active submodules), and all reads go through
' queries.RunQuery.
Imports CalEEMod.Globals
Imports System.Data.OleDb

Partial Public Class clsQueries

    ''' <summary>
    ''' Returns an INSERT, an UPDATE or an empty string for one grid row. row is ByRef because
    ''' LineID and Season cells are rewritten in place. fieldindex holds 1-based grid column
    ''' positions, so each cell is read at fieldindex - 1.
    ''' </summary>
    Friend Function GetFillTableRowFromGridQueryString(ByVal DoingDefaults As Boolean, _
                                                       ByVal SubModule As udtSubModuleInfo, _
                                                       ByRef row As DataGridViewRow, _
                                                       ByVal gridfieldnames() As String, _
                                                       ByVal fieldnames() As String, _
                                                       ByVal fielddatatype() As String, _
                                                       ByVal fieldindex() As Integer, _
                                                       ByRef EncounteredDataTypeErrorFieldList As String) As String

        Dim TableName As String

        Dim BlankLine As Boolean
        Dim WriteInsFldList As String
        Dim WriteInsList As String
        Dim WriteUpdateList As String
        Dim WriteStatement As String

        Dim WhereClauseExists As Boolean
        Dim ReAllocIndex As Integer
        Dim NewNumber As Long
        Dim WriteThisDataField As String
        Dim DataTypeError As String
        Dim WhereClause As String

        EncounteredDataTypeErrorFieldList = ""

        WriteStatement = ""
        ' A defaults pass on a submodule without a default table returns an empty statement and
        ' leaves the error list empty.
        If Not (DoingDefaults And Not SubModule.HasDefaultTable) Then
            ' Replace changes every "tbl" in the name, so "tblLandUse" becomes "defLandUse".
            TableName = IIf(DoingDefaults, Replace(SubModule.DataTableName, "tbl", "def"), SubModule.DataTableName)
            With row
                BlankLine = True
                WriteInsFldList = ""
                WriteInsList = ""
                WriteUpdateList = ""
                WhereClauseExists = False
                WhereClause = ""
                For ReAllocIndex = 1 To UBound(fielddatatype)
                    If fieldnames(ReAllocIndex) = "LineID" Then
                        ' A negative LineID marks a row that already has an ID but still needs
                        ' inserting. For example, -7 is inserted as LineID 7 and the cell becomes
                        ' 7. No where clause is set, so the statement is an INSERT.
                        If Val(.Cells(fieldindex(ReAllocIndex) - 1).Value & "") < 0 Then
                            NewNumber = -Val(.Cells(fieldindex(ReAllocIndex) - 1).Value & "")
                            WriteInsList += "," & NewNumber
                            .Cells(fieldindex(ReAllocIndex) - 1).Value = NewNumber
                            WriteInsFldList += ",LineID"
                        Else
                            If Val(.Cells(fieldindex(ReAllocIndex) - 1).Value & "") = 0 Then
                                If Not DoingDefaults Then
                                    ' A zero LineID on a normal pass takes a fresh ID from
                                    ' IncrementTableID. With a default table, the cell keeps the
                                    ' negated ID, so a later defaults pass on the same row reaches
                                    ' the negative branch above and inserts the same ID into the
                                    ' default table.
                                    NewNumber = IncrementTableID(SubModule, 0)
                                    WriteInsList += "," & NewNumber
                                    .Cells(fieldindex(ReAllocIndex) - 1).Value = IIf(SubModule.HasDefaultTable, -NewNumber, NewNumber)
                                    WriteInsFldList += ",LineID"
                                Else
                                    ' this just allows blank lines when doing defaults where we already have blank lines at the moment
                                    BlankLine = True
                                    ' Leaving here with BlankLine True reports the row as "All
                                    ' (Blank Line)" and returns no statement, even if earlier
                                    ' fields held data.
                                    Exit For
                                End If
                            Else
                                ' A positive LineID is an existing row, so it becomes the UPDATE's
                                ' where clause. It is added only to the insert lists, never to the
                                ' SET list.
                                WriteInsList += "," & Val(.Cells(fieldindex(ReAllocIndex) - 1).Value & "")
                                WhereClauseExists = True
                                WhereClause = "where LineID=" & Val(.Cells(fieldindex(ReAllocIndex) - 1).Value & "")
                                WriteInsFldList += ",LineID"
                            End If
                        End If
                    Else
                        If fieldnames(ReAllocIndex) = "Season" And SubModule.RequiresSeason Then .Cells(fieldindex(ReAllocIndex) - 1).Value = gSeason 'a row on a season's grid is that season's
                        DataTypeError = ""
                        ' FormatForDBEntry returns the SQL-ready literal and reports a type
                        ' problem through DataTypeError. Each problem is appended as "error:(raw
                        ' value) " so that all bad fields in the row are reported together.
                        WriteThisDataField = FormatForDBEntry(CType(.Cells(fieldindex(ReAllocIndex) - 1).Value & "", String), fielddatatype(ReAllocIndex), gridfieldnames(ReAllocIndex), DataTypeError, False)
                        If DataTypeError <> "" Then
                            EncounteredDataTypeErrorFieldList &= DataTypeError & ":(" & .Cells(fieldindex(ReAllocIndex) - 1).Value & ") "
                        End If
                        If Not fieldnames(ReAllocIndex) = "PhaseNumber" Then ' if we are dealing with phase need to check for phasenumber because this is the one key that
                            ' tells the code if this is a new row or not
                            If Not LCase(WriteThisDataField) = "" And Not LCase(WriteThisDataField) = "''" And Not LCase(WriteThisDataField) = "null" And Not LCase(WriteThisDataField) = "0" Or Not Val(WriteThisDataField) = 0 Then
                                ' VB's And binds tighter than Or, so a field counts as data when
                                ' its literal is none of "", "''", "null" (any case) or "0", or
                                ' when Val of it is non-zero. For example, NULL and 0 stay blank,
                                ' but 'abc' and 0.0 count as data.
                                BlankLine = False ' if any other fields other than phasenumber have data then it can't be a blank line so go to update the data
                            End If
                        End If

                        ' An empty literal is written as the SQL keyword NULL in both the insert
                        ' and update lists, so the two lists always carry the same fields in the
                        ' same order.
                        WriteInsList &= "," & IIf(WriteThisDataField = "", "NULL", WriteThisDataField)
                        WriteInsFldList &= ",[" & fieldnames(ReAllocIndex) & "]"
                        WriteUpdateList &= (",[" & fieldnames(ReAllocIndex) & "]=" & IIf(WriteThisDataField = "", "NULL", WriteThisDataField))
                    End If
                Next
                ' BlankLine True here means every field apart from LineID and PhaseNumber was
                ' blank. The caller gets "All (Blank Line)" in place of any type errors, and no
                ' statement.
                If BlankLine Then
                    EncounteredDataTypeErrorFieldList = "All (Blank Line)"
                Else
                    ' The SET list is empty only when every field was LineID, and then no
                    ' statement is built.
                    If WriteUpdateList <> "" Then
                        If WhereClauseExists Then
                            ' The table name is bracketed here, unlike in the form builder. With
                            ' no positive LineID, or no LineID field at all, the row is inserted.
                            WriteStatement = "UPDATE [" & TableName & "] SET " & Mid(WriteUpdateList, 2) & " " & WhereClause
                        Else
                            WriteStatement = "INSERT INTO [" & TableName & "] (" & Mid(WriteInsFldList, 2) & ") VALUES (" & Mid(WriteInsList, 2) & ")"
                        End If
                    End If
                End If
            End With
        End If

        Return WriteStatement

    End Function

    ''' <summary>
    ''' The form version treats the table as holding a single record. If the table has any rows it
    ''' builds an UPDATE, otherwise an INSERT, and if every value is blank it builds a DELETE.
    ''' fieldvalues is read by the same 1-based index as the name and type arrays.
    ''' </summary>
    Friend Function GetFillTableRowFromFormQueryString(ByVal DoingDefaults As Boolean, _
                                                       ByVal SubModule As udtSubModuleInfo, _
                                                       ByVal displayfieldnames() As String, _
                                                       ByVal fieldnames() As String, _
                                                       ByVal fielddatatype() As String, _
                                                       ByVal fieldvalues() As String, _
                                                       ByRef EncounteredDataTypeErrorFieldList As String) As String

        Dim TESTTABLE As New DataTable
        Dim TableName As String
        Dim WriteThisDataField As String
        Dim DataTypeError As String
        Dim WriteInsFldList As String
        Dim WriteInsList As String
        Dim WriteUpdateList As String
        Dim WhereClauseExists As Boolean
        Dim AllBlank As Boolean
        Dim reallocindex As Integer
        Dim WhereClause As String
        Dim WriteStatement As String
        Dim sqlString As String

        EncounteredDataTypeErrorFieldList = ""
        WriteStatement = ""
        If Not (DoingDefaults And Not SubModule.HasDefaultTable) Then
            TableName = IIf(DoingDefaults, Replace(SubModule.DataTableName, "tbl", "def"), SubModule.DataTableName)
            sqlString = "select * from " & TableName
            ' The whole table is read only to count its rows. Any existing row makes the save an
            ' UPDATE.
            queries.RunQuery(sqlString, TESTTABLE)
            WhereClauseExists = IIf(TESTTABLE.Rows.Count > 0, True, False)
            AllBlank = True
            WriteInsFldList = ""
            WriteInsList = ""
            WriteUpdateList = ""
            WhereClause = ""
            For reallocindex = 1 To UBound(fielddatatype)
                DataTypeError = ""
                WriteThisDataField = FormatForDBEntry(fieldvalues(reallocindex) & "", fielddatatype(reallocindex), displayfieldnames(reallocindex), DataTypeError, False)
                If Not DataTypeError = "" Then
                    EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & DataTypeError & ":(" & fieldvalues(reallocindex) & ") "
                End If
                ' Same blank test as the grid version, but every field takes part, including any
                ' PhaseNumber.
                If Not LCase(WriteThisDataField) = "" And Not LCase(WriteThisDataField) = "''" And Not LCase(WriteThisDataField) = "null" And Not LCase(WriteThisDataField) = "0" Or Not Val(WriteThisDataField) = 0 Then
                    AllBlank = False
                End If
                WriteInsList &= "," & IIf(WriteThisDataField = "", "NULL", WriteThisDataField)
                WriteInsFldList &= ",[" & fieldnames(reallocindex) & "]"
                WriteUpdateList &= (",[" & fieldnames(reallocindex) & "]=" & IIf(WriteThisDataField = "", "NULL", WriteThisDataField))
            Next
            ' An all-blank form clears the whole table. When fielddatatype has no entries past
            ' slot 0, the loop never runs and AllBlank stays True, so the result is still a
            ' delete. Any type errors are kept here, not replaced.
            If AllBlank Then
                WriteStatement = "delete from " & TableName
            Else
                If Not WriteUpdateList = "" Then
                    If WhereClauseExists Then
                        ' WhereClause is never assigned in this method, so the UPDATE sets every
                        ' row in the table.
                        WriteStatement = "UPDATE " & TableName & " SET " & Mid(WriteUpdateList, 2) & " " & WhereClause
                    Else
                        WriteStatement = "INSERT INTO " & TableName & " (" & Mid(WriteInsFldList, 2) & ") VALUES (" & Mid(WriteInsList, 2) & ")"
                    End If
                End If
            End If
        End If

        Return WriteStatement

    End Function

    ''' <summary>
    ''' Maps each column of a table to a one-letter storage code from information_schema. The names
    ''' go in fieldnames and the codes in fielddatatype, both 1-based.
    ''' </summary>
    Friend Sub GetInternalDataTypesForTable(ByVal tablename As String, ByRef fieldnames() As String, ByRef fielddatatype() As String)

        Dim sqlString As String
        Dim DT As New DataTable
        Dim row As Object
        Dim myindex As Long

        ' The quote doubling keeps the name a valid SQL literal. There is no ORDER BY, so the two
        ' arrays match each other by index but not any grid order.
        sqlString = "select column_name,data_type,character_maximum_length from information_schema.columns where table_name='" & Replace(tablename, "'", "''") & "'"
        queries.RunQuery(sqlString, DT)
        ' Sizing to Rows.Count and pre-incrementing myindex fills slots 1..Count and leaves slot 0
        ' empty. An unknown table gives arrays holding only slot 0.
        ReDim fieldnames(DT.Rows.Count)
        ReDim fielddatatype(DT.Rows.Count)
        myindex = 0
        For Each row In DT.Rows
            myindex += 1
            fieldnames(myindex) = row("column_name")
            ' Like "*char*" covers char, varchar, nchar and nvarchar, so nvarchar(50) becomes
            ' "T50". Like "*date*" covers date, datetime and similar types as "X", and "bit"
            ' becomes "B". Everything else, numeric or not, falls to "N".
            If row("data_type") Like "*char*" Then
                fielddatatype(myindex) = "T" & row("character_maximum_length")
            Else
                If row("data_type") Like "*date*" Then
                    fielddatatype(myindex) = "X"
                Else
                    If row("data_type") = "bit" Then
                        fielddatatype(myindex) = "B"
                    Else
                        fielddatatype(myindex) = "N"
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns the names of the form controls that show default values for a table's fields, in
    ''' grid order.
    ''' </summary>
    Friend Sub GetListOfDefaultControlNames(ByVal tablename As String, _
                                            ByRef controlnames() As String)

        Dim DT As New DataTable
        Dim row As DataRow

        Dim i As Long
        Dim sqlString As String

        ' The prefix comes from the field metadata: "chk" for datatype B, otherwise "cbx" when a
        ' dropdown type is set, otherwise "txt". For example, field WindSpeed with no dropdown
        ' gives txtDefaultWindSpeed. Only fields with a default method name are listed.
        sqlString = "select case" & _
                    " when coalesce(datatype,'')='B' then 'chk'" & _
                    " when coalesce(dropdowntypename,'')<>'' then 'cbx'" & _
                    " else 'txt' end + 'Default' + datafieldname as ControlName" & _
                    " from sysSubModuleFields" & _
                    " inner join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID" & _
                    " where datatablename='" & Replace(tablename, "'", "''") & "'" & _
                    " and coalesce(defaultmethodname,'')<>''" & _
                    " order by gridfieldorder"

        queries.RunQuery(sqlString, DT)
        ReDim controlnames(DT.Rows.Count)

        i = 0
        For Each row In DT.Rows
            i += 1
            ' DataRow lookup by column name falls back to a case-insensitive match, so
            ' "controlname" finds the ControlName alias.
            controlnames(i) = row("controlname")
        Next
    End Sub

    ''' <summary>
    ''' Unlike GetInternalDataTypesForTable, this reads the display format codes from
    ''' sysSubModuleFields and orders them by gridfieldorder, so the arrays line up with grid
    ''' columns, starting at index 1.
    ''' </summary>
    Friend Sub GetDisplayDataTypesForTable(ByVal tablename As String, ByRef fieldnames() As String, ByRef fielddatatype() As String)

        Dim sqlString As String
        Dim DT As New DataTable
        Dim row As Object
        Dim myindex As Long

        sqlString = "select datafieldname,displayformattype" & _
                    " from sysSubModuleFields" & _
                    " inner join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID" & _
                    " where datatablename='" & Replace(tablename, "'", "''") & "'" & _
                    " order by gridfieldorder"
        queries.RunQuery(sqlString, DT)
        ReDim fieldnames(DT.Rows.Count)
        ReDim fielddatatype(DT.Rows.Count)
        myindex = 0
        For Each row In DT.Rows
            myindex += 1
            fieldnames(myindex) = row("datafieldname")
            fielddatatype(myindex) = row("displayformattype")
        Next

    End Sub

    ''' <summary>
    ''' Returns, without running it, one query that pairs each submodule field with its dropdown
    ''' type and with the up to seven dependent fields that type lists. Which rows come back depends
    ''' on the first branch below that matches: a dropdown type, a dirty-field scan, constants only,
    ''' fields fed by a changing field, or that field itself.
    ''' </summary>
    Friend Function GetFieldsAffectedByDropDownQueryString(ByVal SubModule As udtSubModuleInfo, _
                                                           ByVal datafieldchanging As String, _
                                                           ByVal dropdowntypename As String, _
                                                           ByVal JustGettingDataField As Boolean) As String

        Dim sqlString As String
        Dim WhereClause As String

        Dim iRow As Long

        ' send in data field name to determine which dropdowns are affected
        'IF FIELDNAME_SENT_IN IS INCORRECT TYPE OF DD THEN THEY DON'T GET UPDATED
        'SO ASBESTOS REMOVAL WHEN REMEDIATION TYPE = HOME IT WON'T GET REFRESHED
        'FIELDNAME_SENT_IN IS CORRECT TYPE FOR SOME BUT NOT ANOTHER IE. PH3_TRIPLENGTH IF > 6 IT
        'WILL CASCADE BETTER
        ' SEND IN DD NAME AND MATCH IT UP FOR THE PHASE
        sqlString = "select" & _
                " sysDropDownType.LookupFilter," & _
                " sysDropDownType.SortFields," & _
                " sysDropDownType.DDDisplayFormat," & _
                " case when substring(smf.DefaultMethodName,1,9)='Constant=' then cast(smf.SubModuleID as nvarchar)+sysDropDownType.DefaultValueGrouping else sysDropDownType.DefaultValueGrouping end as DefaultValueGrouping," & _
                " case when substring(smf.DefaultMethodName,1,9)='Constant=' then smf.DefaultMethodName else sysDropDownType.dropdowntypename end as dropdowntypename," & _
                " case when substring(smf.DefaultMethodName,1,9)='Constant=' then sm.DataTableName else sysDropDownType.SourceTableName end as SourceTableName," & _
                " case when substring(smf.DefaultMethodName,1,9)='Constant=' then substring(smf.DefaultMethodName,10,len(smf.DefaultMethodName)-9) else sysDropDownType.FieldNameForValue end as FieldNameForValue," & _
                " case when sysDropDownType.DropDownTypeName = coalesce(smf.DropDownTypeName,'') then 1 else 0 end as IsDropDown," & _
                " smf.DataFieldName," & _
                " smf.UserCanOverride," & _
                " smf.SubModuleID," & _
                " smf.GridFieldOrder," & _
                " smf.dropdowntypename as alwaysthedd "
        ' we want to use these returned fields
        ' then come back to get this again with the same dropdowntypename but different line
        For iRow = 1 To 7

            ' Each of the seven slots adds its dependent field's table, name, whether it has a
            ' default method, its index field, its data type and a control type. The control type
            ' is B, DD or T, using the same precedence as the control-name prefixes.
            sqlString &= ",sm" & iRow & ".datatablename as datatablename" & iRow & _
                ",vf" & iRow & ".datafieldname as datafieldname" & iRow & _
                ",case when coalesce(vf" & iRow & ".defaultmethodname,'')='' then 0 else 1 end as DataFieldIsInDefaultTable" & iRow & _
                ",indexfieldname" & iRow & _
                ",vf" & iRow & ".datatype as datatype" & iRow & _
                ",case when coalesce(vf" & iRow & ".datatype,'')='B' then 'B' when coalesce(vf" & iRow & ".dropdowntypename,'')<>'' then 'DD' else 'T' end as ControlType" & iRow & " "
        Next iRow

        ' A field joins sysDropDownType through its own dropdown type or through its default
        ' method name. "Constant=..." methods collapse to the 'Constant' type, and the select then
        ' replaces that type's values. For "Constant=WindSpeed" (18 characters), the value field
        ' is substring from 10 for 9 characters, giving WindSpeed.
        sqlString &= "from " & StrDup(14, "(") & "((sysSubModuleFields as smf" & _
                     " inner join sysDropDownType on sysDropDownType.DropDownTypeName = smf.DropDownTypeName or sysDropDownType.DropDownTypeName = case when substring(smf.DefaultMethodName,1,9)='Constant=' then 'Constant' else smf.DefaultMethodName end)" & _
                     " left join sysSubModule as sm on sm.SubModuleID=smf.SubModuleID) "

        ' Each slot adds two joins, and each join closes one parenthesis. That makes 7 × 2 = 14,
        ' the count opened by StrDup above, so the two must change together if the slot count
        ' changes.
        For iRow = 1 To 7
            sqlString &= "left join sysSubModuleFields as vf" & iRow & _
                         " on vf" & iRow & ".DataFieldName=sysDropDownType.DataFieldName" & iRow & _
                         ") left join sysSubModule as sm" & iRow & _
                         " on vf" & iRow & ".SubModuleID=sm" & iRow & ".SubModuleID" & _
                         ") "
        Next iRow

        ' A named dropdown type is limited to this submodule's fields that use it.
        If dropdowntypename <> "" Then
            WhereClause = "where sysDropDownType.dropdowntypename='" & Replace(dropdowntypename, "'", "''") & "' and smf.SubModuleID=" & SubModule.SubModuleID & " "
        ElseIf datafieldchanging = "" And Not SubModule.SubModuleID = 0 Then
            ' The global lists and DirtyFieldList start with a comma. Mid drops it, quotes are
            ' doubled, and then commas become "','". ",A,B" turns into in('A','B'). Doubling
            ' quotes first keeps the new separators from being doubled. An empty list gives not
            ' in(''), which excludes nothing.
            WhereClause = "where (sm.SubModuleID=" & SubModule.SubModuleID & " " & _
                          "and smf.DataFieldName " & _
                          "not in('" & Replace(Replace(Mid(gCascadeListProcessed, 2), "'", "''"), ",", "','") & "') " & _
                          IIf(SubModule.DirtyFieldList = "All", "", "and smf.DataFieldName in('" & Replace(Replace(Mid(SubModule.DirtyFieldList, 2), "'", "''"), ",", "','") & "')") & _
                          ") "
            ' A row also qualifies when any dependent slot points at a field of this submodule,
            ' still filtered by the processed and dirty lists. DirtyFieldList "All" skips the
            ' dirty filter.
            For iRow = 1 To 7
                WhereClause &= "or (" & _
                               "vf" & iRow & ".SubModuleID=" & SubModule.SubModuleID & " " & _
                               "and vf" & iRow & ".DataFieldName " & _
                               "not in('" & Replace(Replace(Mid(gCascadeListProcessed, 2), "'", "''"), ",", "','") & "') " & _
                               IIf(SubModule.DirtyFieldList = "All", "", "and vf" & iRow & ".DataFieldName in('" & Replace(Replace(Mid(SubModule.DirtyFieldList, 2), "'", "''"), ",", "','") & "')") & _
                               ") "
            Next iRow
        ElseIf datafieldchanging = "ConstantsOnly" Then
            ' "ConstantsOnly" is a marker, not a field name. Its branch must stay ahead of the
            ' generic non-empty branch below, or it would be matched as a field.
            ' The Project Characteristics fields that the page loads but does not show are not
            ' reached by its cascade (a land-use change does not reset the wind speed).
            Dim NotShowingList As String = ""
            ' Gathers the not-shown lists of every active submodule. gActiveSubModules is read
            ' from index 1.
            For iRow = 1 To UBound(gActiveSubModules)
                NotShowingList &= gSubModule(gActiveSubModules(iRow)).NotActuallyShowingList
            Next iRow
            ' Keeps only this submodule's Constant= fields, minus the gathered names, which are
            ' joined with the same comma-to-"','" step.
            WhereClause = "where sm.SubModuleID=" & SubModule.SubModuleID & " and substring(smf.DefaultMethodName,1,9)='Constant=' " & _
                          "and smf.DataFieldName not in('" & Replace(Mid(NotShowingList, 2), ",", "','") & "') "
        ElseIf Not datafieldchanging = "" And Not JustGettingDataField Then
            WhereClause = ""
            ' Selects rows where the changing field is a dependent in any of the seven slots,
            ' which are the fields it cascades into.
            For iRow = 1 To 7
                WhereClause &= "or vf" & iRow & ".DataFieldName='" & Replace(datafieldchanging, "'", "''") & "' "
            Next iRow
            ' Each term starts with "or ", so Mid from 4 drops the first one's three characters.
            WhereClause = "where " & Mid(WhereClause, 4)
        ElseIf Not datafieldchanging = "" And JustGettingDataField Then
            ' Here the field itself is the source (smf) row, not a dependent.
            WhereClause = "where smf.DataFieldName='" & Replace(datafieldchanging, "'", "''") & "' "
        Else
            ' An empty field on submodule 0 with no dropdown type applies no filter, so every
            ' pairing is returned.
            WhereClause = ""
        End If

        ' The sort groups rows by submodule, then default grouping, then grid position.
        sqlString &= WhereClause & _
                     "order by smf.SubModuleID,smf.DefaultGroupingOrder,smf.GridFieldOrder"

        Return sqlString

    End Function

End Class
