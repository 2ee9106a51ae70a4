Option Strict Off
Option Explicit On


Imports System.Data.SqlClient
Imports System.Data.SqlServerCe


Partial Public Class clsQueries


#Region "Public Subs to Run Misc Queries"

    Friend Sub RunQuery(ByRef querystring As String, Optional ByRef retTable As DataTable = Nothing)

        Dim cmd As SqlCeCommand = New SqlCeCommand
        Dim da As SqlCeDataAdapter = New SqlCeDataAdapter

        If querystring = "" Then
            'blank query string, do nothing
            Exit Sub
        End If

        cmd.Connection = conn

        ' Substring needs a non-empty string, which the check above guarantees. Because
        ' querystring is ByRef, the caller's variable also gets the semicolon.
        If Not querystring.Substring(querystring.Length - 1) = ";" Then querystring = querystring & ";"
        cmd.CommandText = querystring
        cmd.CommandType = CommandType.Text
        da.SelectCommand = cmd

        ' Reset clears both schema and rows, so one DataTable can be reused for queries with
        ' different columns.
        If Not retTable Is Nothing Then
            'Will be returning a table for this query
            retTable.Reset()
            da.Fill(retTable)

        Else
            'this query does not return a table
            cmd.ExecuteNonQuery()

        End If

        cmd.Dispose()

        Exit Sub

    End Sub


    Friend Sub BulkInsert(ByVal sourcetable As DataTable, ByVal destinationtablename As String, ByVal sourcefieldlist As String, ByVal destfieldlist As String)
        'this functions runs a bulk insert query for tables in a SqlCeDatabase.  This uses newer techniques that are faster than using insert statements one line at a time

        'For non-SQLCE Connections, this would probably need to be different.
        'More info on sqlbulkcopy here:
        'http://msdn.microsoft.com/en-us/library/system.data.sqlclient.sqlbulkcopy_members(v=VS.90).aspx


        Dim cmd As SqlCeCommand = New SqlCeCommand
        Dim da As SqlCeDataAdapter = New SqlCeDataAdapter
        Dim rs As SqlCeResultSet
        Dim rec As SqlCeUpdatableRecord
        Dim row As DataRow

        Dim sourcefields() As String
        Dim destfields() As String
        Dim sourceordinals() As Integer
        Dim destordinals() As Integer
        Dim i, j As Long

        cmd.Connection = conn
        ' TableDirect opens the table by name, with no SQL text.
        cmd.CommandType = CommandType.TableDirect
        cmd.CommandText = destinationtablename

        rs = cmd.ExecuteResultSet(ResultSetOptions.Updatable)
        ' One record is reused for all rows. Destination columns that are not listed are never
        ' set.
        rec = rs.CreateRecord


        ' The names are not trimmed, so the lists must not have spaces after the commas.
        sourcefields = Split(sourcefieldlist, ",")

        destfields = Split(destfieldlist, ",")

        ReDim sourceordinals(UBound(sourcefields))
        ReDim destordinals(UBound(destfields))

        ' The counts must match. Both arrays are indexed by the destination's upper bound, and a
        ' mismatch only shows a message.
        If UBound(destfields) <> UBound(sourcefields) Then
            MsgBox("error")
        End If

        ' Split is zero-based, so each list is mapped and copied from index 0.
        For i = 0 To UBound(destfields)
            destordinals(i) = rec.GetOrdinal(destfields(i))
            ' A name that is not in the source table makes this throw.
            sourceordinals(i) = sourcetable.Columns(sourcefields(i)).Ordinal
        Next

        For Each row In sourcetable.Rows
            For i = 0 To UBound(destfields)
                ' Every value is written as a string. DBNull & "" gives "", so a null writes an
                ' empty string.
                rec.SetString(destordinals(i), CStr(row(sourceordinals(i)) & ""))
            Next
            rs.Insert(rec)
        Next

        rs.Close()

        cmd.Dispose()

        Exit Sub

    End Sub


    Friend Function GetGridFillQueryString(ByVal SubModule As udtSubModuleInfo) As String

        Dim queryTable As New DataTable
        Dim fillQueryString As String 'select queriestring

        Dim activechemicals() As String 'listing of active chemicals
        Dim activechemicalstring As String  'sql query string for active chemicals
        Dim chemwhere As String 'sql where clause for only active chemicals
        Dim phasewhere As String 'sql where clause for construction phases
        Dim seasonwhere As String 'sql where clause for season
        Dim datastring As String 'current data row

        'if sorted, like when we get into the EmissionReductions submodule the code needs to incorporate locating records by the key that is not the LineId.
        fillQueryString = "select DataFieldName,GridColumnHeader,case when DataType ='I' then 'I' when DataType='B' then 'BN' else DisplayFormatType end as DisplayFormatType,DefaultMethodName,IsCalculatedField,SubModuleName from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " order by IsCalculatedField,GridFieldOrder;"

        RunQuery(fillQueryString, queryTable)

        'get list of active chemicals...as a string delimited by a comma and space ", "
        GetActiveChemicalNames(SubModule, activechemicals)
        activechemicalstring = Join(activechemicals, ",") & ","

        Dim rowcheck As DataRow
        fillQueryString = ""
        For Each rowcheck In queryTable.Rows

            If rowcheck("DefaultMethodName") & "" <> "" Then

                ' The default table is the data table name with every "tbl" replaced by "def".
                ' Example: tblLandUse gives defLandUse.[DefaultLandUseType]. Any field with a
                ' DefaultMethodName gets one, calculated or not.
                fillQueryString = fillQueryString & "," & FormatForSQLQuery(Replace(SubModule.DataTableName, "tbl", "def") & ".[Default" & rowcheck("DataFieldName") & "]", rowcheck("DisplayFormatType")) & " as [Default" & rowcheck("DataFieldName") & "]"
            End If

            ' Both branches below add nothing, so calculated fields are never selected, active or
            ' not.
            If ForceBoolean(rowcheck("IsCalculatedField")) Then

                'This is a calculated field so verify if it is active.  If not do not return the data
                If InStr(1, activechemicalstring, "," & rowcheck("DataFieldName") & ",") Then
                    'this calculated field is an active field.

                Else
                    'this calculated field is not an active field.
                    'don't include this field in the select list
                End If
            Else
                'Not a calculated field
                'just add this field to the select list
                fillQueryString = fillQueryString & "," & FormatForSQLQuery(SubModule.DataTableName & ".[" & rowcheck("DataFieldName") & "]", rowcheck("DisplayFormatType")) & " as [" & rowcheck("DataFieldName") & "]"

            End If
        Next

        'construct where clauses for the chosen phase and chosen season
        phasewhere = GetPhaseFilter(SubModule, gPhaseName, False)
        seasonwhere = GetSeasonFilter(SubModule, gSeason, False)


        Dim wherestring As String = IIf(phasewhere = "", "", "and " & SubModule.DataTableName & ".PhaseName=" & phasewhere) & IIf(seasonwhere = "", "", "and " & SubModule.DataTableName & ".Season=" & seasonwhere)

        ' Every fragment starts with a comma, and Mid(...,2) drops the first one. Example: ",a,b"
        ' becomes "a,b".
        fillQueryString = "select " & Mid(IIf(SubModule.RequiresPhase And Not SubModule.DataTableName = "tblConstructionPhase", ",tblConstructionPhase.PhaseNumber,tblConstructionPhase.PhaseType", "") _
                                        & IIf(SubModule.RequiresPhase, ",lkpPhaseType.DisplayOrder as PhaseDisplayOrder", "") _
                                        & IIf(SubModule.RequiresLandUse And Not SubModule.DataTableName = "tblLandUse", ",lkpLandUseTypes.LandUseSubType ", "") _
                                        & fillQueryString, 2) _
                            & " from "

        If SubModule.HasDefaultTable Then

            If SubModule.HasLineID = False Then
                ' With no LineID, "on 1=1" pairs each data row with every row of the def table.
                fillQueryString = fillQueryString & SubModule.DataTableName & " left join " & Replace(SubModule.DataTableName, "tbl", "def") & " on 1=1 "

            Else
                ' Three parentheses open here. Each optional join closes one, or emits a bare ") "
                ' when skipped, so the nesting stays balanced.
                fillQueryString = fillQueryString _
                        & "(((" & SubModule.DataTableName & " left join " _
                        & Replace(SubModule.DataTableName, "tbl", "def") _
                        & " on " _
                        & SubModule.DataTableName & ".LineID=" & Replace(SubModule.DataTableName, "tbl", "def") & ".LineID) " _
                        & IIf(SubModule.RequiresPhase And Not SubModule.DataTableName = "tblConstructionPhase", "left join tblConstructionPhase on " & SubModule.DataTableName & ".PhaseName=tblConstructionPhase.PhaseName) ", ") ") _
                        & IIf(SubModule.RequiresPhase, "left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType) ", ") ") _
                        & IIf(SubModule.RequiresLandUse And Not SubModule.DataTableName = "tblLandUse", "left join lkpLandUseTypes on " & SubModule.DataTableName & "." & Replace(SubModule.DataTableName, "tbl", "") & "LandUseSubType=lkpLandUseTypes.LandUseSubType ", "")

            End If


        Else
            fillQueryString = fillQueryString & SubModule.DataTableName & " "

        End If


        ' Each where clause starts with "and ", and Mid(...,5) strips the first one. Every
        ' "LineID" in SortFields is qualified, even inside a longer name, because the def table
        ' also has a LineID.
        fillQueryString = fillQueryString _
                & IIf(wherestring = "", "", "where " & Mid(wherestring, 5)) & " " _
                & IIf(Not SubModule.SortFields = "", "order by " & Replace(SubModule.SortFields, "LineID", SubModule.DataTableName & ".LineID"), "")


        Return fillQueryString

    End Function

    Friend Function GetGridDisplayParametersQueryString(ByVal SubModule As udtSubModuleInfo) As String

        'Function created to provide a query string to return all the display parameters for all columns in each grid
        'from: DataFieldName,GridColumnHeader,DefaultAttribute from sysSubModuleFields

        Dim activechemicals() As String 'listing of active chemicals:  unchanged
        Dim activechemicalstring As String  'sql query string for active chemicals

        Dim displayparamsquerystring As String


        'get list of active chemicals...as a string delimited by a comma and space ", "
        GetActiveChemicalNames(SubModule, activechemicals)
        activechemicalstring = Join(activechemicals, ",")

        displayparamsquerystring = "select DataFieldName,GridColumnHeader,DropDownTypeName,DefaultMethodName,GridFieldOrder,GridFieldWidth,UserCanOverride,IsVisible,IsCalculatedField," _
                    & "case when DataType='B' then 1 else 0 end as IsCheckBox," _
                    & "case when DataType='X' then 1 else 0 end as IsDateField," _
                    & "case when DataType in('N','I') then 1 else 0 end as IsNumberField," _
                    & "case when coalesce(DefaultMethodName,'')<>'' then 2 else 0 end as HasDefaultValue" _
                    & " from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " "

        ' Default columns are hidden, since width and IsVisible are 0, and they are never date
        ' fields.
        displayparamsquerystring = displayparamsquerystring & "union all select 'Default'+DataFieldName as DataFieldName,GridColumnHeader,'' as DropDownTypeName,'' as DefaultMethodName,GridFieldOrder,0 as GridFieldWidth,0 as UserCanOverride,0 as IsVisible,IsCalculatedField," _
            & "case when DataType='B' then 1 else 0 end as IsCheckBox,0 as IsDateField," _
            & "case when DataType in('N','I') then 1 else 0 end as IsNumberField," _
            & "case when coalesce(DefaultMethodName,'')<>'' then 1 else 0 end as HasDefaultValue" _
            & " from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and coalesce(DefaultMethodName,'')<>'' "

        ' These rows are not limited to this SubModuleID. Every field named PhaseNumber or
        ' PhaseType is returned.
        If SubModule.RequiresPhase And Not SubModule.DataTableName = "tblConstructionPhase" Then
            'only get this if the Submodule requires Construction Phase and if the datatablename is not tblConstructionPhase
            displayparamsquerystring = displayparamsquerystring & "union all select DataFieldName as DataFieldName,GridColumnHeader,'' as DropDownTypeName,'' as DefaultMethodName,0 as GridFieldOrder,0 as GridFieldWidth,0 as UserCanOverride,0 as IsVisible,IsCalculatedField,0 as IsCheckBox,0 as IsDateField,case when DataType in('N','I') then 1 else 0 end as IsNumberField, case when DataFieldName='PhaseNumber' then 3 else 4 end as HasDefaultValue from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where DataFieldName in('PhaseNumber','PhaseType') "
        End If

        If SubModule.RequiresPhase Then
            'only get this if the Submodule requires Construction Phase
            displayparamsquerystring = displayparamsquerystring & "union all select 'PhaseDisplayOrder' as DataFieldName,GridColumnHeader,'' as DropDownTypeName,'' as DefaultMethodName,0 as GridFieldOrder,0 as GridFieldWidth,0 as UserCanOverride,0 as IsVisible,IsCalculatedField,0 as IsCheckBox,0 as IsDateField,1 as IsNumberField, 5 as HasDefaultValue from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where DataFieldName in('PhaseNumber') "
        End If

        If SubModule.RequiresLandUse And Not SubModule.DataTableName = "tblLandUse" Then
            'only get this if the Submodule requires LandUseType And if the DataTableName is not tblLandUse
            displayparamsquerystring = displayparamsquerystring & "union all select DataFieldName as DataFieldName,GridColumnHeader,'' as DropDownTypeName,'' as DefaultMethodName,0 as GridFieldOrder,0 as GridFieldWidth,0 as UserCanOverride,0 as IsVisible,IsCalculatedField,0 as IsCheckBox,0 as IsDateField,0 as IsNumberField, 6 as HasDefaultValue from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where DataFieldName in('LandUseType') "

        End If

        ' The outer select applies one filter and one order to all union parts. Calculated fields
        ' are dropped, and at equal GridFieldOrder the HasDefaultValue codes decide the order: 0
        ' or 2 for user fields, 1 for Default columns, 3 to 6 for the added phase and land-use
        ' columns (order 0, so first).
        displayparamsquerystring = "select * from (" & displayparamsquerystring & ") as q where IsCalculatedField=0 order by IsCalculatedField,GridFieldOrder,HasDefaultValue"

        Return displayparamsquerystring

    End Function


    Friend Function GetGridReadToTableQueryStrings(ByRef SubModule As udtSubModuleInfo, ByRef querystrings() As String, ByRef lineidstokeep() As Long) As Boolean

        Dim gridcolumnheadings() As String
        Dim datafields() As String
        Dim datatypes() As String
        Dim gridColumnNumbers() As Integer
        Dim dataparams As New DataTable
        Dim LineIdGridColumn As Integer

        Dim newrowstring As String
        Dim cancelled, found, ignorecalculationformatting, ignorewarnings As Boolean

        Dim phasewhere As String
        Dim seasonwhere As String
        ' Only seasonal submodules use more than grid 1: "A" gives 1, "S" gives 2, anything else
        ' 3.
        Dim currentseasonindex As Long = IIf(SubModule.RequiresSeason, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1)

        Dim querystringsQuery, debugline As String
        Dim passNumber, fieldIndex As Long
        Dim i As Integer
        Dim response As Integer
        Dim rowcounter, nonBlank_lineidcounter, j As Long
        Dim fieldtypestring As String 'radiogroup for display
        Dim dr As DataRow


        cancelled = False
        ignorewarnings = False

        ' Slots are 1-based: pass 1 fills 1..N and pass 2 fills N+1..2N, where N counts the grid's
        ' new row too. Example: 2 data rows plus the new row give N=3, so pass 1 uses slots 1-2,
        ' pass 2 uses 4-5, and slots 0, 3 and 6 stay Nothing.
        ReDim querystrings(2 * SubModule.DataGrid(currentseasonindex).Rows.Count)
        ReDim lineidstokeep(SubModule.DataGrid(currentseasonindex).Rows.Count)
        Dim LineIDsBefore(SubModule.DataGrid(currentseasonindex).Rows.Count) As Object 'what Cancel puts back: the LineIDs pass 1 gives are only kept when the rows are written


        ' Pass 1 reads user fields. Pass 2 reads the Default fields plus LineID, left unprefixed
        ' so that each default row is keyed by its LineID. Warnings are shown only in pass 1.
        For passNumber = 1 To 2

            If passNumber = 1 Then
                querystringsQuery = "select DataFieldName,GridColumnHeader,DataType from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and IsCalculatedField=0 order by GridFieldOrder;"
            Else
                'we're filling some of the new row in the table with default values first
                querystringsQuery = "select case when DataFieldName='LineID' then '' else 'Default' end + DataFieldName as DataFieldName,GridColumnHeader,DataType from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and IsCalculatedField=0 and (coalesce(DefaultMethodName,'')<>'' or datafieldname='LineID') order by GridFieldOrder;"
            End If
            RunQuery(querystringsQuery, dataparams)

            'Get the correct Grid columns and grid column indices from the Grid for the columns returned from the sub module parameters table
            fieldIndex = 1
            ReDim datafields(dataparams.Rows.Count)
            ReDim datatypes(dataparams.Rows.Count)
            ReDim gridcolumnheadings(dataparams.Rows.Count)
            ReDim gridColumnNumbers(dataparams.Rows.Count)

            For Each dr In dataparams.Rows
                datafields(fieldIndex) = CStr(dr("DataFieldName"))
                datatypes(fieldIndex) = CStr(dr("DataType"))
                ' Columns are matched on Tag and stored 1-based, so 0 means no match. Readers
                ' subtract 1.
                For i = 1 To SubModule.DataGrid(currentseasonindex).Columns.Count
                    If SubModule.DataGrid(currentseasonindex).Columns(i - 1).Tag = datafields(fieldIndex) Then
                        gridColumnNumbers(fieldIndex) = i
                        gridcolumnheadings(fieldIndex) = SubModule.DataGrid(currentseasonindex).Columns(i - 1).HeaderText
                        If SubModule.DataGrid(currentseasonindex).Columns(i - 1).Tag = "LineID" Then
                            LineIdGridColumn = i
                        End If
                        Exit For
                    End If
                Next
                If gridColumnNumbers(fieldIndex) = 0 Then
                    MsgBox("error")
                    'no grid column has been mapped to this field from the parameters
                    'This is an error somewhere code-wise or database-wise.
                End If

                fieldIndex = fieldIndex + 1
            Next


            ' LineIdGridColumn keeps its pass 1 value into pass 2.
            If LineIdGridColumn = 0 Then
                'This is code-wise error.  There should always be a LineID grid column and a LineID data parameter or grids will not load.
                MsgBox("error")
            End If

            'loop through datarows and fill sql insert query string
            rowcounter = 1
            nonBlank_lineidcounter = 0

            For Each row As DataGridViewRow In SubModule.DataGrid(currentseasonindex).Rows
                If row.IsNewRow = False Then
                    debugline = ""
                    If passNumber = 1 Then LineIDsBefore(rowcounter) = row.Cells(LineIdGridColumn - 1).Value
                    querystrings(rowcounter + SubModule.DataGrid(currentseasonindex).Rows.Count * (passNumber - 1)) = GetFillTableRowFromGridQueryString(passNumber = 2, SubModule, row, gridcolumnheadings, datafields, datatypes, gridColumnNumbers, debugline)

                    If debugline = "All (Blank Line)" Then
                        querystrings(rowcounter + SubModule.DataGrid(currentseasonindex).Rows.Count * (passNumber - 1)) = ""
                        ' Zeroing the LineID here, before the check below, keeps a blank row out
                        ' of lineidstokeep.
                        If passNumber = 1 Then row.Cells(LineIdGridColumn - 1).Value = 0 'if inserting a blank line make sure the lineid of the row is actually zero
                    ElseIf Not ignorewarnings And Not debugline = "" And passNumber = 1 Then
                        response = MsgBox("Warning: Invalid data in grid, row " & rowcounter & ", field(s) " & debugline & ".  Continuing will assume these values are blank or truncated.  Hit Cancel to abort, Yes to continue, and No to continue with suppressed warnings.", MsgBoxStyle.YesNoCancel)
                        If response = vbCancel Then
                            ' Cancel leaves one empty slot and returns False, which is the
                            ' function's default value.
                            ReDim querystrings(0)
                            For j = 1 To rowcounter
                                SubModule.DataGrid(currentseasonindex).Rows(j - 1).Cells(LineIdGridColumn - 1).Value = LineIDsBefore(j)
                            Next j
                            Exit Function
                        ElseIf response = vbNo Then
                            ignorewarnings = True
                        End If
                    End If

                    If passNumber = 1 Then

                        'lineidstokeep must only be filled with the LineIDs of the ROWS that will be saved.
                        If Val(row.Cells(LineIdGridColumn - 1).Value & "") <> 0 Then

                            nonBlank_lineidcounter = nonBlank_lineidcounter + 1

                            ' Val reads a leading number and Abs drops the sign. Example: "-7" is
                            ' stored as 7.
                            lineidstokeep(nonBlank_lineidcounter) = CLng(Math.Abs(Val(row.Cells(LineIdGridColumn - 1).Value & "")))

                        End If

                    End If
                    rowcounter = rowcounter + 1
                End If
            Next

            If passNumber = 1 Then
                'reduce array of lineidstokeep to actual number of Rows that will be saved
                ReDim Preserve lineidstokeep(nonBlank_lineidcounter)
            End If
        Next

        Return True

    End Function

    Friend Function GetFormCellsToTableQueryString(ByVal SubModule As udtSubModuleInfo, ByRef querystrings() As String) As Boolean

        Dim gridcolumnheadings() As String
        Dim datafields() As String
        Dim datatypes() As String



        Dim newrowstring As String
        Dim dataparams As New DataTable

        Dim querystringsQuery, debugline As String
        Dim rowcounter, i As Long
        Dim response As Integer
        Dim passNumber As Integer

        GetFormCellsToTableQueryString = False
        ' Slot 1 holds the user-value statement and slot 2 the default-value statement.
        ReDim querystrings(2)

        For passNumber = 1 To 2

            If passNumber = 1 Then
                querystringsQuery = "select DataFieldName,GridColumnHeader,DataType," _
                & "case when DataType='B' then 1 else 0 end as IsCheckBox," _
                & "case when coalesce(DropDownTypeName,'')='' then 0 else 1 end as IsDropDown" _
                & " from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and IsCalculatedField=0" _
                & " order by GridFieldOrder;"
            Else
                'we're filling some of the new row in the table with default values first
                querystringsQuery = "select 'Default'+DataFieldName as DataFieldName,GridColumnHeader,DataType," _
                & "case when DataType='B' then 1 else 0 end as IsCheckBox,0 as IsDropDown" _
                & " from sysSubModuleFields left join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where sysSubModuleFields.SubModuleID=" & SubModule.SubModuleID & " and IsCalculatedField=0 and coalesce(DefaultMethodName,'')<>'' order by GridFieldOrder;"
            End If
            RunQuery(querystringsQuery, dataparams)


            rowcounter = 1
            ReDim datafields(dataparams.Rows.Count)
            ReDim datatypes(dataparams.Rows.Count)
            ReDim gridcolumnheadings(dataparams.Rows.Count)
            Dim values(dataparams.Rows.Count) As String

            For Each dr As DataRow In dataparams.Rows
                datafields(rowcounter) = CStr(dr("DataFieldName"))
                datatypes(rowcounter) = CStr(dr("DataType"))
                gridcolumnheadings(rowcounter) = CStr(dr("GridColumnHeader"))
                ' B reads a checkbox, DD a dropdown and T a text control. In pass 2 IsDropDown is
                ' always 0, so the Default controls are read as text or checkbox.
                values(rowcounter) = (frmMain.GetControlValueByName(dr("DataFieldName"), IIf(ForceBoolean(dr("ischeckbox")), "B", IIf(ForceBoolean(dr("isdropdown")), "DD", "T"))))

                rowcounter = rowcounter + 1
            Next

            debugline = ""
            querystrings(passNumber) = GetFillTableRowFromFormQueryString(passNumber = 2, SubModule, gridcolumnheadings, datafields, datatypes, values, debugline)
            If Not debugline = "" And passNumber = 1 Then

                response = MsgBox("Warning: Invalid data in field(s) " & debugline & ".  Continuing will assume these values are blank or truncated.  Hit Cancel to abort, OK to continue.", MsgBoxStyle.OkCancel)
                ' Cancel in pass 1 returns the False set above, and no statements are used.
                If response = vbCancel Then
                    querystringsQuery = ""
                    Exit Function
                End If
            End If

        Next

        ' True is returned only after both passes have built their statements.
        GetFormCellsToTableQueryString = True

    End Function

#End Region

#Region "DataGrids and Grid-Form Filling"

#End Region

End Class
