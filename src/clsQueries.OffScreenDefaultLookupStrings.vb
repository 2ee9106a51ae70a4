' Builds the SQL fragments that copy looked-up default values into submodule data tables, one
' entry per destination field, in a 1-based array returned by reference. For each dropdown
' definition row, the fields that use it are read from sysSubModuleFields. Each field then gets
' four sets of fragments: what fills clcDefaultLookupSourceScratchTable from the lookup table,
' what fills clcDefaultLookupDestScratchTable from the destination table, the join between the two
' scratch tables, and the tests that decide when a new line goes into the data table or its def
' table. Key slots 1 to 7 of a dropdown row map to scratch columns FieldValue1 to FieldValue7,
' which keeps the lookup, source and destination conditions aligned. The string destsource is
' shared by all rows, and an entry whose fragments equal the entry just before it is folded into
' that entry, so the result depends on the ORDER BY of the field query and on the order of
' gSubModule.
Imports System.Data.SqlServerCe
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class clsQueries


    ''' <summary>
    ''' Entries run from 1 to the final varnum, and slot 0 of deflookupstrings is left unused.
    ''' ddinforow is read from index 1. lookupvalues is indexed by key slot 1 to 7, in parallel with
    ''' the numbered slot columns of each dropdown row.
    ''' </summary>
    Friend Sub GetOffScreenDefaultValueLookupStrings(ByVal DoAllSubModules As Boolean, ByVal ddinforow() As DataRow, ByVal lookupvalues() As String, ByRef deflookupstrings() As Globals.udtDefaultValueLookupStrings)
        Dim i As Long
        Dim s As String
        Dim j As Long
        Dim tmptable1 As New DataTable
        Dim destsource As String
        Dim jjjj As Long
        Dim tmptable2 As New DataTable
        Dim kkkk As Long
        Dim varnum As Long
        Dim foundcount As Long
        Dim srcrow As DataRow
        Dim fldsall As String
        Dim joinkeyfields As String
        Dim t As String
        Dim n As String
        Dim cid As Long
        Dim ci As String
        Dim sss As String
        Dim DT1X As String
        Dim DT2X As String
        Dim DT3X As String
        Dim DT4X As String

        ' Field names that count as join keys even when a slot has no index field. The leading and
        ' trailing commas let the test "," & name & "," match whole names only, so a name never
        ' matches part of a longer one.
        joinkeyfields = ",PhaseNumber,Season,AreaCoatingYear,TotalLotAcreage,WorkerTripFactor,DemolitionTons,PhaseStartDate,PhaseType,LandUseType,LandUseSubType,ProjectSetting,FireplacesLandUseSubType,WoodstovesLandUseSubType,EMFAC_ID,VehicleTripsLandUseSubType,WaterLandUseSubType,EnergyUseLandUseSubType,SolidWasteLandUseSubType,OffRoadEquipmentType,ConstMitigationEquipmentType,DemolitionSizeMetric,MaterialImported,OffRoadEquipmentUnitAmount,"

        ' s becomes the NOT IN list of the field query. It starts at "0" so the list is never
        ' empty. When DoAllSubModules is False, each active submodule ID is appended, which leaves
        ' the fields of active submodules out; with active IDs 3 and 5 it reads "0,3,5".
        s = "0"
        If Not (DoAllSubModules) Then
            For j = 1 To UBound(gActiveSubModules) Step 1
                s = s & "," & gSubModule(gActiveSubModules(j)).SubModuleID
            Next
        End If
        ' varnum counts the entries kept so far. foundcount numbers merged value columns across
        ' the whole call and is only ever incremented after this point. destsource is the
        ' comma-led list of field names already given a destination, shared by every dropdown row.
        varnum = 0
        foundcount = 0
        destsource = ""
        ' Resets the output, so nothing from an earlier call survives.
        ReDim deflookupstrings(0)

        For i = 1 To UBound(ddinforow) Step 1
            ' Selects the fields whose default method is this dropdown type. A method name
            ' starting with "Constant=" is treated as "Constant" for the sysDropDownType join, and
            ' a grouping ending in "Constant" also limits the fields to this row's own submodule.
            ' Single quotes are doubled so the type name stays inside its literal. The ORDER BY
            ' matters: merging at the end of the loop only compares adjacent entries, so fields
            ' meant to share one query must come out next to each other.
            sss = "select DataFieldName,DataTableName,DataType,DefaultValueGrouping,ForceDefaultValue from (sysSubModuleFields " & _
                  "left join sysSubModule on sysSubModule.SubModuleID=sysSubModuleFields.SubModuleID) " & _
                  "left join sysDropDownType on sysDropDownType.DropDownTypeName = case when substring(sysSubModuleFields.DefaultMethodName,1,9)='Constant=' then 'Constant' else sysSubModuleFields.DefaultMethodName end " & _
                  "where (sysSubModuleFields.DefaultMethodName ='" & Replace(ddinforow(i).Item("dropdowntypename") & "", "'", "''") & "' " & _
                  IIf(Right(ddinforow(i).Item("DefaultValueGrouping") & "", 8) = "Constant", "and sysSubModuleFields.SubModuleID=" & ddinforow(i).Item("SubModuleID"), "") & ") " & _
                  "and sysSubModuleFields.SubModuleID not in(" & s & ") " & _
                  "order by sysSubModuleFields.SubModuleID,sysSubModuleFields.GridFieldOrder,DefaultValueGrouping"

            ' Each row in tmptable1 becomes one candidate entry below.
            queries.RunQuery(sss, tmptable1)

            For Each srcrow In tmptable1.Rows

                ' Skips a field that already has an entry, or that an earlier entry already writes
                ' as a key slot. Appending "," to destsource makes the last name matchable as
                ' well.
                If InStr(1, destsource & ",", "," & srcrow.Item("datafieldname") & ",") = 0 Then
                    destsource = destsource & "," & srcrow.Item("DataFieldName")
                    varnum = varnum + 1
                    ' Grows the array by one while keeping earlier entries; varnum is the index of
                    ' the entry now being built.
                    ReDim Preserve deflookupstrings(varnum)
                    deflookupstrings(varnum).desttablename = srcrow.Item("datatablename")
                    deflookupstrings(varnum).lookuptablename = ddinforow(i).Item("sourcetablename")
                    deflookupstrings(varnum).fieldforvalue = ddinforow(i).Item("fieldnameforvalue")
                    ' Swaps the two special-case tokens in the value expression for the
                    ' weekday-sensitive calculation strings before any other rewriting, so the
                    ' rewrites below also see the field references inside those strings.
                    deflookupstrings(varnum).fieldforvalue = Replace(deflookupstrings(varnum).fieldforvalue, "SpecialCaseGetNumDays", WeekdaySensitiveNumDaysCalcString)
                    deflookupstrings(varnum).fieldforvalue = Replace(deflookupstrings(varnum).fieldforvalue, "SpecialCaseGetEndDate", WeekdaySensitiveEndDateCalcString)
                    deflookupstrings(varnum).defaultvaluegrouping = ddinforow(i).Item("defaultvaluegrouping") & ""
                    ' An empty grouping falls back to the dropdown type name. The grouping is one
                    ' of the values that must match for two entries to be merged.
                    If deflookupstrings(varnum).defaultvaluegrouping = "" Then deflookupstrings(varnum).defaultvaluegrouping = ddinforow(i).Item("dropdowntypename") & ""

                    ' A field is forced when its own ForceDefaultValue is set, or when a force-all
                    ' source table is set and differs from this destination table. Only when
                    ' neither holds does the trip-count forcing below get a say.
                    If ForceBoolean(srcrow.Item("forcedefaultvalue")) Or (Not (gForcingAllDefaultsSourceTable = "") And Not (gForcingAllDefaultsSourceTable = deflookupstrings(varnum).desttablename)) Then
                        deflookupstrings(varnum).forcedefaultfields = deflookupstrings(varnum).forcedefaultfields & ",[" & srcrow.Item("datafieldname") & "]"
                    ElseIf Not (gForcingTripCountDefaultsSourceTable = "") Then
                        If ((gForcingTripCountDefaultsSourceTable = "tblGrading" Or gForcingTripCountDefaultsSourceTable = "tblDemolition") And srcrow.Item("datafieldname") = "HaulingTripNumber") Or (gForcingTripCountDefaultsSourceTable = "tblOffRoadEquipment" And srcrow.Item("datafieldname") = "WorkerTripNumber") Then
                            deflookupstrings(varnum).forcedefaultfields = deflookupstrings(varnum).forcedefaultfields & ",[" & srcrow.Item("datafieldname") & "]"
                        End If
                    End If

                    ' A Constant grouping has no key slots. Its lookup join is always true, and
                    ' the value is selected straight into FieldValue1 of the source scratch table.
                    ' sourcegroupbystring briefly holds the value expression so that it can be
                    ' removed from the group-by list at the end of the loop.
                    If srcrow.Item("DefaultValueGrouping") & "" = "Constant" Then
                        deflookupstrings(varnum).lookupjoinfields = "and 1=1 "
                        deflookupstrings(varnum).fieldforvalue = deflookupstrings(varnum).fieldforvalue & " as LookupValue"
                        deflookupstrings(varnum).sourcetables = "," & ddinforow(i).Item("sourcetablename")
                        deflookupstrings(varnum).sourcescratchsourcefields = deflookupstrings(varnum).sourcescratchsourcefields & "," & deflookupstrings(varnum).fieldforvalue
                        deflookupstrings(varnum).sourcegroupbystring = deflookupstrings(varnum).sourcescratchsourcefields
                        deflookupstrings(varnum).sourcescratchdestfields = deflookupstrings(varnum).sourcescratchdestfields & "," & "FieldValue1"
                    Else
                        ' If the value expression carries an alias, the last " as " is cut off and
                        ' references to index-less slot fields are redirected to the source
                        ' scratch columns. For example, "coalesce([Acres],0)*2 as V" with slot 1
                        ' data field Acres becomes
                        ' "coalesce(cast(clcDefaultLookupSourceScratchTable.FieldValue1 as
                        ' float),0)*2".
                        jjjj = InStrRev(LCase(deflookupstrings(varnum).fieldforvalue), " as ")
                        If jjjj > 0 Then
                            deflookupstrings(varnum).fieldforvalue = Left(deflookupstrings(varnum).fieldforvalue, jjjj - 1)
                            For jjjj = 1 To 7 Step 1
                                If ddinforow(i).Item("datafieldname" & jjjj) & "" <> "" And ddinforow(i).Item("indexfieldname" & jjjj) & "" = "" Then
                                    ' Three forms are tried in turn, and each runs only if the
                                    ' previous one changed nothing: a numeric coalesce, then the
                                    ' bracketed name, then the bare name. The numeric form gets a
                                    ' float cast because scratch values are stored as nvarchar.
                                    ' The bare-name form replaces every occurrence of the name in
                                    ' the expression.
                                    n = Replace(deflookupstrings(varnum).fieldforvalue, "coalesce([" & ddinforow(i).Item("datafieldname" & jjjj) & "],0)", "coalesce(cast(clcDefaultLookupSourceScratchTable.FieldValue" & jjjj & " as float),0)")
                                    If n = deflookupstrings(varnum).fieldforvalue Then
                                        n = Replace(deflookupstrings(varnum).fieldforvalue, "[" & ddinforow(i).Item("datafieldname" & jjjj) & "]", "clcDefaultLookupSourceScratchTable.FieldValue" & jjjj)
                                    End If
                                    If n = deflookupstrings(varnum).fieldforvalue Then
                                        n = Replace(deflookupstrings(varnum).fieldforvalue, ddinforow(i).Item("datafieldname" & jjjj) & "", "clcDefaultLookupSourceScratchTable.FieldValue" & jjjj)
                                    End If
                                    deflookupstrings(varnum).fieldforvalue = n
                                End If
                            Next
                        ElseIf srcrow.Item("datafieldname") = "PhaseName" Then
                            deflookupstrings(varnum).fieldforvalue = "clcDefaultLookupSourceScratchTable." & srcrow.Item("datafieldname")
                        Else
                            ' this is when the field we want to display and the field that we have to look for equal may be different
                            ' like "population" can equal to a community name populqated by a lookup list.

                            deflookupstrings(varnum).fieldforvalue = deflookupstrings(varnum).lookuptablename & ".[" & deflookupstrings(varnum).fieldforvalue & "]"


                        End If

                        ' Formats the value expression using the row's display format. Next, only
                        ' an expression without "sum(" is added to the lookup group-by list,
                        ' because an aggregate cannot itself be grouped on.
                        deflookupstrings(varnum).fieldforvalue = FormatForSQLQuery(deflookupstrings(varnum).fieldforvalue, ddinforow(i).Item("DDDisplayFormat"))
                        If InStr(1, LCase(deflookupstrings(varnum).fieldforvalue), "sum(") = 0 Then deflookupstrings(varnum).lookupgroupbystring = "," & deflookupstrings(varnum).fieldforvalue
                        deflookupstrings(varnum).fieldforvalue = deflookupstrings(varnum).fieldforvalue & " as LookupValue"
                        deflookupstrings(varnum).sourcetables = "," & ddinforow(i).Item("sourcetablename")
                        ' A filter that is empty, or that is only the ForceInnerJoin marker, gives
                        ' no WHERE clause. Otherwise the marker is removed and the rest is
                        ' prefixed with "where ". The marker still decides inner versus left joins
                        ' further down.
                        deflookupstrings(varnum).sourcefilter = IIf(ddinforow(i).Item("lookupfilter") & "" = "" Or ddinforow(i).Item("lookupfilter") & "" = "ForceInnerJoin", "", "where " & Replace(ddinforow(i).Item("lookupfilter") & "", "ForceInnerJoin", "") & " ")
                        ' Walks the key slots and stops at the first one with no data field name,
                        ' so slots must be filled without gaps.
                        For jjjj = 1 To 7 Step 1
                            If ddinforow(i).Item("datafieldname" & jjjj) & "" = "" Then Exit For
                            ' Adds the slot's table to sourcetables after removing any earlier
                            ' copy, so each table appears once, at the position of its last slot.
                            ' For example, ",lkpX,tblA" plus tblA stays ",lkpX,tblA".
                            deflookupstrings(varnum).sourcetables = Replace(deflookupstrings(varnum).sourcetables, "," & ddinforow(i).Item("datatablename" & jjjj), "") & "," & ddinforow(i).Item("datatablename" & jjjj)
                            ' A key slot on the destination table itself is written to the
                            ' destination once. Recording it in destsource also stops a later
                            ' query row from treating it as a field of its own.
                            If ddinforow(i).Item("datatablename" & jjjj) = srcrow.Item("datatablename") Then
                                If InStr(1, destsource & ",", "," & ddinforow(i).Item("datafieldname" & jjjj) & ",") = 0 Then
                                    destsource = destsource & "," & ddinforow(i).Item("datafieldname" & jjjj)
                                    ' A slot is left out of the write only when it has no index
                                    ' field, the value uses sum(), and the value refers to this
                                    ' slot's scratch column. In that case the column is aggregated
                                    ' into the value and is not a key.
                                    If ddinforow(i).Item("indexfieldname" & jjjj) & "" <> "" Or InStr(1, LCase(deflookupstrings(varnum).fieldforvalue), "sum(") = 0 Or InStr(1, deflookupstrings(varnum).fieldforvalue, "clcDefaultLookupSourceScratchTable.FieldValue" & jjjj) = 0 Then
                                        deflookupstrings(varnum).setdestfields = deflookupstrings(varnum).setdestfields & ",[" & ddinforow(i).Item("datafieldname" & jjjj) & "]=FieldValue" & jjjj
                                        deflookupstrings(varnum).destfields = deflookupstrings(varnum).destfields & ",[" & ddinforow(i).Item("datafieldname" & jjjj) & "]"
                                        ' The def table gets the same key only when the row marks
                                        ' the slot field as present there, using the "Default"
                                        ' column prefix.
                                        If ForceBoolean(ddinforow(i).Item("DataFieldIsInDefaultTable" & jjjj)) Then
                                            deflookupstrings(varnum).setdestfieldsdef = deflookupstrings(varnum).setdestfieldsdef & ",[Default" & ddinforow(i).Item("datafieldname" & jjjj) & "]=FieldValue" & jjjj
                                            deflookupstrings(varnum).destfieldsdef = deflookupstrings(varnum).destfieldsdef & ",[Default" & ddinforow(i).Item("datafieldname" & jjjj) & "]"
                                        End If
                                    End If
                                End If
                            End If

                            ' The same test decides which slots become join keys between the two
                            ' scratch tables.
                            If ddinforow(i).Item("indexfieldname" & jjjj) & "" <> "" Or InStr(1, LCase(deflookupstrings(varnum).fieldforvalue), "sum(") = 0 Or InStr(1, deflookupstrings(varnum).fieldforvalue, "clcDefaultLookupSourceScratchTable.FieldValue" & jjjj) = 0 Then
                                deflookupstrings(varnum).destscratchdestfields = deflookupstrings(varnum).destscratchdestfields & ",clcDefaultLookupSourceScratchTable.FieldValue" & jjjj
                                ' Destination key values get the same nvarchar cast and '' for
                                ' null as the source scratch values, so the equality join compares
                                ' like with like and a null key matches an empty one.
                                deflookupstrings(varnum).destscratchsourcefields = deflookupstrings(varnum).destscratchsourcefields & ",coalesce(cast(" & ddinforow(i).Item("datatablename" & jjjj) & ".[" & ddinforow(i).Item("datafieldname" & jjjj) & "] as nvarchar),'')"
                                If ForceBoolean(ddinforow(i).Item("DataFieldIsInDefaultTable" & jjjj)) Then
                                    deflookupstrings(varnum).destscratchdestfieldsdef = deflookupstrings(varnum).destscratchdestfieldsdef & ",clcDefaultLookupSourceScratchTable.FieldValue" & jjjj
                                End If
                                deflookupstrings(varnum).destsourcejoinstring = deflookupstrings(varnum).destsourcejoinstring & "and clcDefaultLookupDestScratchTable.FieldValue" & jjjj & "=clcDefaultLookupSourceScratchTable.FieldValue" & jjjj & " "
                                ' Only the last qualifying slot's null test is kept. Any one
                                ' column is enough, because a left-join miss leaves every column
                                ' of the destination scratch row null.
                                deflookupstrings(varnum).destsourcejoinfieldsnull = "and clcDefaultLookupDestScratchTable.FieldValue" & jjjj & " is null"
                            End If

                            ' sourcescratchdestfields and sourcescratchsourcefields grow in step,
                            ' one FieldValueN per slot, so that an insert of the select list into
                            ' the scratch columns lines up.
                            deflookupstrings(varnum).sourcescratchdestfields = deflookupstrings(varnum).sourcescratchdestfields & ",FieldValue" & jjjj
                            If ddinforow(i).Item("indexfieldname" & jjjj) & "" <> "" Then
                                ' A slot with an index field takes its scratch value from the
                                ' lookup table's index column. Otherwise the value comes from the
                                ' slot table's own data field.
                                deflookupstrings(varnum).sourcescratchsourcefields = deflookupstrings(varnum).sourcescratchsourcefields & ",coalesce(cast(" & ddinforow(i).Item("sourcetablename") & ".[" & ddinforow(i).Item("indexfieldname" & jjjj) & "] as nvarchar),'') as FieldValue" & jjjj
                            Else
                                deflookupstrings(varnum).sourcescratchsourcefields = deflookupstrings(varnum).sourcescratchsourcefields & ",coalesce(cast(" & ddinforow(i).Item("datatablename" & jjjj) & ".[" & ddinforow(i).Item("datafieldname" & jjjj) & "] as nvarchar),'') as FieldValue" & jjjj
                            End If
                            ' Matches each source scratch row back to lookup rows: on the lookup's
                            ' index column when the slot has one, or on the slot field when the
                            ' slot table is the lookup table itself. A slot on another table with
                            ' no index adds no lookup condition.
                            If ddinforow(i).Item("indexfieldname" & jjjj) & "" <> "" Then
                                deflookupstrings(varnum).lookupjoinfields = deflookupstrings(varnum).lookupjoinfields & "and clcDefaultLookupSourceScratchTable.FieldValue" & jjjj & "=coalesce(cast(" & ddinforow(i).Item("sourcetablename") & ".[" & ddinforow(i).Item("indexfieldname" & jjjj) & "] as nvarchar),'') "
                            ElseIf ddinforow(i).Item("DataTableName" & jjjj) = ddinforow(i).Item("sourcetablename") Then
                                deflookupstrings(varnum).lookupjoinfields = deflookupstrings(varnum).lookupjoinfields & "and clcDefaultLookupSourceScratchTable.FieldValue" & jjjj & "=coalesce(cast(" & ddinforow(i).Item("datatablename" & jjjj) & ".[" & ddinforow(i).Item("datafieldname" & jjjj) & "] as nvarchar),'') "
                                ' found a region where we can add the phase condition
                                If ddinforow(i).Item("dropdowntypename") = "OffRoadEquipmentCountByPhase" Then
                                    For kkkk = 1 To UBound(gSubModule) Step 1
                                        If ddinforow(i).Item("DataTableName" & jjjj) = gSubModule(kkkk).DataTableName And gSubModule(kkkk).RequiresPhase Then
                                            deflookupstrings(varnum).lookupjoinfields = deflookupstrings(varnum).lookupjoinfields & "and clcDefaultLookupSourceScratchTable.PhaseName=coalesce(cast(" & ddinforow(i).Item("datatablename" & jjjj) & ".PhaseName as nvarchar),'') "
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If

                        Next
                        ' Mid from position 7 drops the leading "where ", so the filter can be
                        ' reused as a lookup join condition expressed in scratch columns.
                        t = Mid(deflookupstrings(varnum).sourcefilter, 7)
                        If t <> "" Then
                            For jjjj = 1 To 7 Step 1
                                If ddinforow(i).Item("datafieldname" & jjjj) & "" = "" Then Exit For
                                ' Rewrite order for each slot: table-qualified field to
                                ' FieldValueN, then numeric coalesce to a float cast, then
                                ' bracketed name, then bare name. A later form is tried only if
                                ' the earlier one left t unchanged. Unqualified references are
                                ' wrapped in coalesce(...,'') to match the empty-string keys.
                                n = Replace(t, ddinforow(i).Item("datatablename" & jjjj) & ".[" & ddinforow(i).Item("datafieldname" & jjjj) & "]", "clcDefaultLookupSourceScratchTable.FieldValue" & jjjj)
                                If n = t Then
                                    n = Replace(t, "coalesce([" & ddinforow(i).Item("datafieldname" & jjjj) & "],0)", "coalesce(cast(clcDefaultLookupSourceScratchTable.FieldValue" & jjjj & " as float),0)")
                                End If
                                If n = t Then
                                    n = Replace(t, "[" & ddinforow(i).Item("datafieldname" & jjjj) & "]", "coalesce(clcDefaultLookupSourceScratchTable.FieldValue" & jjjj & ",'')")
                                End If
                                If n = t Then
                                    n = Replace(t, ddinforow(i).Item("datafieldname" & jjjj) & "", "coalesce(clcDefaultLookupSourceScratchTable.FieldValue" & jjjj & ",'')")
                                End If
                                t = n
                                ' References to an index field are qualified with the lookup table
                                ' and cast, unless the filter already names it that way, in which
                                ' case it is left as written.
                                If ddinforow(i).Item("indexfieldname" & jjjj) & "" <> "" Then
                                    If InStr(1, t, ddinforow(i).Item("sourcetablename") & ".[" & ddinforow(i).Item("indexfieldname" & jjjj) & "]") = 0 Then
                                        n = Replace(t, "coalesce([" & ddinforow(i).Item("indexfieldname" & jjjj) & "],0)", "coalesce(cast(" & ddinforow(i).Item("sourcetablename") & ".[" & ddinforow(i).Item("indexfieldname" & jjjj) & "] as float),0)")
                                        If n = t Then
                                            n = Replace(t, "[" & ddinforow(i).Item("indexfieldname" & jjjj) & "]", "coalesce(cast(" & ddinforow(i).Item("sourcetablename") & ".[" & ddinforow(i).Item("indexfieldname" & jjjj) & "] as nvarchar),'')")
                                        End If
                                        If n = t Then
                                            n = Replace(t, ddinforow(i).Item("indexfieldname" & jjjj) & "", "coalesce(cast(" & ddinforow(i).Item("sourcetablename") & ".[" & ddinforow(i).Item("indexfieldname" & jjjj) & "] as nvarchar),'')")
                                        End If
                                        t = n
                                    End If
                                End If
                            Next
                            ' The rewritten filter is ANDed onto the lookup join in parentheses,
                            ' so its own ORs cannot escape.
                            deflookupstrings(varnum).lookupjoinfields = deflookupstrings(varnum).lookupjoinfields & "and (" & t & ") "
                        End If

                    End If

                    ' Finds the submodule that owns the destination table. kkkk passes UBound only
                    ' when no table matched.
                    For kkkk = 1 To UBound(gSubModule) Step 1
                        If srcrow.Item("datatablename") = gSubModule(kkkk).DataTableName Then
                            deflookupstrings(varnum).destSubModule = gSubModule(kkkk)
                            Exit For
                        End If
                    Next
                    ' Without an owning submodule the entry is shown as an error and dropped. Its
                    ' field name stays in destsource, so it is not tried again in this call.
                    If kkkk > UBound(gSubModule) Then
                        MsgBox("error")
                        varnum = varnum - 1
                        ReDim Preserve deflookupstrings(varnum)
                        Continue For
                    End If

                    ' These flags add LineID and PhaseName columns to the destination fragments
                    ' and are also compared when merging.
                    deflookupstrings(varnum).destneedslineid = gSubModule(kkkk).HasLineID
                    deflookupstrings(varnum).destmatchonphase = gSubModule(kkkk).RequiresPhase
                    deflookupstrings(varnum).destmatchonseason = False
                    ' LineID is carried through the destination scratch table and written back
                    ' unchanged, in both the data and default fragment sets, so existing lines are
                    ' updated in place.
                    If deflookupstrings(varnum).destneedslineid Then
                        deflookupstrings(varnum).destscratchdestfields = deflookupstrings(varnum).destscratchdestfields & ",clcDefaultLookupDestScratchTable.LineID"
                        deflookupstrings(varnum).setdestfields = deflookupstrings(varnum).setdestfields & ",LineID=LineID"
                        deflookupstrings(varnum).destfields = deflookupstrings(varnum).destfields & ",LineID"
                        deflookupstrings(varnum).destscratchdestfieldsdef = deflookupstrings(varnum).destscratchdestfieldsdef & ",clcDefaultLookupDestScratchTable.LineID"
                        deflookupstrings(varnum).setdestfieldsdef = deflookupstrings(varnum).setdestfieldsdef & ",LineID=LineID"
                        deflookupstrings(varnum).destfieldsdef = deflookupstrings(varnum).destfieldsdef & ",LineID"
                    End If
                    ' The destination scratch gets PhaseName from the source scratch. PhaseName is
                    ' written only if no earlier entry in this call has already taken it as a
                    ' destination field, because destsource spans all entries.
                    If deflookupstrings(varnum).destmatchonphase Then
                        deflookupstrings(varnum).destscratchdestfields = deflookupstrings(varnum).destscratchdestfields & ",clcDefaultLookupSourceScratchTable.PhaseName"
                        If InStr(1, destsource & ",", ",PhaseName,") = 0 Then
                            deflookupstrings(varnum).setdestfields = deflookupstrings(varnum).setdestfields & ",PhaseName=PhaseName"
                            deflookupstrings(varnum).destfields = deflookupstrings(varnum).destfields & ",PhaseName"
                        End If
                        ' When the source select list mentions PhaseNumber, LandUseType or
                        ' OffRoadEquipmentType, rows missing that key are filtered out. The IIf
                        ' starts the filter with "where " or continues it with "and ".
                        If InStr(1, deflookupstrings(varnum).sourcescratchsourcefields, "PhaseNumber") <> 0 Then
                            deflookupstrings(varnum).sourcefilter = deflookupstrings(varnum).sourcefilter & IIf(deflookupstrings(varnum).sourcefilter <> "", "and ", "where ") & "tblConstructionPhase.PhaseNumber is not null "
                        End If
                        If InStr(1, deflookupstrings(varnum).sourcescratchsourcefields, "LandUseType") <> 0 Then
                            deflookupstrings(varnum).sourcefilter = deflookupstrings(varnum).sourcefilter & IIf(deflookupstrings(varnum).sourcefilter <> "", "and ", "where ") & "tblLandUse.LandUseType is not null "
                        End If
                        If InStr(1, deflookupstrings(varnum).sourcescratchsourcefields, "OffRoadEquipmentType") <> 0 Then
                            deflookupstrings(varnum).sourcefilter = deflookupstrings(varnum).sourcefilter & IIf(deflookupstrings(varnum).sourcefilter <> "", "and ", "where ") & "tblOffRoadEquipment.OffRoadEquipmentType is not null "
                        End If
                    End If
                    ' Any mention of Season in the source select list requires both an operational
                    ' year and an EMFAC_ID on the project characteristics.
                    If InStr(1, deflookupstrings(varnum).sourcescratchsourcefields, "Season") <> 0 Then
                        deflookupstrings(varnum).sourcefilter = deflookupstrings(varnum).sourcefilter & IIf(deflookupstrings(varnum).sourcefilter <> "", "and ", "where ") & "tblProjectCharacteristics.OperationalYear is not null and tblProjectCharacteristics.EMFAC_ID is not null "
                    End If
                    If deflookupstrings(varnum).destmatchonseason Then
                        deflookupstrings(varnum).destscratchdestfields = deflookupstrings(varnum).destscratchdestfields & ",clcDefaultLookupSourceScratchTable.Season"
                        If InStr(1, destsource & ",", ",Season,") = 0 Then
                            deflookupstrings(varnum).setdestfields = deflookupstrings(varnum).setdestfields & ",Season=Season"
                            deflookupstrings(varnum).destfields = deflookupstrings(varnum).destfields & ",Season"
                        End If
                    End If
                    ' The target field itself is always written from LookupValue, in both the data
                    ' table and the def table.
                    deflookupstrings(varnum).setdestfields = deflookupstrings(varnum).setdestfields & ",[" & srcrow.Item("datafieldname") & "]=LookupValue"
                    deflookupstrings(varnum).destfields = deflookupstrings(varnum).destfields & ",[" & srcrow.Item("datafieldname") & "]"
                    deflookupstrings(varnum).setdestfieldsdef = deflookupstrings(varnum).setdestfieldsdef & ",[Default" & srcrow.Item("datafieldname") & "]=LookupValue"
                    deflookupstrings(varnum).destfieldsdef = deflookupstrings(varnum).destfieldsdef & ",[Default" & srcrow.Item("datafieldname") & "]"

                    ' The source join is wrapped in parentheses one table at a time, starting from
                    ' the lookup table.
                    deflookupstrings(varnum).sourcejoinstring = ddinforow(i).Item("sourcetablename")

                    DT1X = ""
                    DT2X = ""
                    DT3X = ""
                    ' DT1X names the table whose PhaseName the other phased tables join against.
                    ' These two lookup tables carry their own PhaseName and are used first.
                    If ddinforow(i).Item("sourcetablename") = "tblOffRoadEquipment" Or ddinforow(i).Item("sourcetablename") = "tblTripsAndVMT" Then DT1X = ddinforow(i).Item("sourcetablename")
                    For kkkk = 1 To UBound(gSubModule) Step 1

                        ' A table is joined only if it is a submodule table listed in sourcetables
                        ' and is not the lookup itself. Only key slots with an index field, or
                        ' with a name in joinkeyfields, qualify.
                        If InStr(1, deflookupstrings(varnum).sourcetables & ",", "," & gSubModule(kkkk).DataTableName & ",") <> 0 Then
                            If gSubModule(kkkk).DataTableName <> ddinforow(i).Item("sourcetablename") Then
                                ci = ""
                                For cid = 1 To 7
                                    If gSubModule(kkkk).DataTableName = ddinforow(i).Item("datatablename" & cid) & "" And (ddinforow(i).Item("IndexFieldName" & cid) & "" <> "" Or InStr(1, joinkeyfields, "," & ddinforow(i).Item("DataFieldName" & cid) & ",") <> 0) Then
                                        ' The first qualifying slot of a table opens the join, as
                                        ' inner when the filter carries ForceInnerJoin and left
                                        ' otherwise. Later slots of the same table only add "and"
                                        ' conditions to it, and the parenthesis closes after the
                                        ' slot loop.
                                        If ci = "" Then
                                            If ddinforow(i).Item("IndexFieldName" & cid) & "" = "" Then
                                                deflookupstrings(varnum).sourcejoinstring = "(" & deflookupstrings(varnum).sourcejoinstring & " " & IIf(InStr(1, ddinforow(i).Item("LookupFilter") & "", "ForceInnerJoin") <> 0, "inner", "left") & " join " & ddinforow(i).Item("datatablename" & cid) & " on 1=1 "
                                            Else
                                                ' An index slot joins the lookup's index column to
                                                ' lookupvalues(cid), which is prefixed with the slot
                                                ' table when it starts with "[". For lookup lkpA,
                                                ' slot table tblLandUse, index Size and value
                                                ' "[Acres]" this gives "(lkpA left join tblLandUse
                                                ' on lkpA.[Size]=tblLandUse.[Acres] ".
                                                deflookupstrings(varnum).sourcejoinstring = "(" & deflookupstrings(varnum).sourcejoinstring & " " & IIf(InStr(1, ddinforow(i).Item("LookupFilter") & "", "ForceInnerJoin") <> 0, "inner", "left") & " join " & ddinforow(i).Item("datatablename" & cid) & " on " & ddinforow(i).Item("sourcetablename") & ".[" & ddinforow(i).Item("IndexFieldName" & cid) & "]=" & IIf(Left(lookupvalues(cid), 1) = "[", ddinforow(i).Item("datatablename" & cid) & "." & lookupvalues(cid), lookupvalues(cid)) & " "
                                            End If
                                            ' Ties this table's phase to DT1X, so rows from
                                            ' different phases are not cross-joined.
                                            If gSubModule(kkkk).RequiresPhase And DT1X <> "" Then
                                                deflookupstrings(varnum).sourcejoinstring = deflookupstrings(varnum).sourcejoinstring & "and " & DT1X & ".PhaseName=" & ddinforow(i).Item("datatablename" & cid) & ".PhaseName "
                                            End If
                                            If gSubModule(kkkk).RequiresSeason And DT2X <> "" Then
                                                deflookupstrings(varnum).sourcejoinstring = deflookupstrings(varnum).sourcejoinstring & "and " & DT2X & ".Season=" & ddinforow(i).Item("datatablename" & cid) & ".Season "
                                            End If
                                            ci = gSubModule(kkkk).DataTableName
                                        Else
                                            If ddinforow(i).Item("IndexFieldName" & cid) & "" = "" Then
                                                deflookupstrings(varnum).sourcejoinstring = deflookupstrings(varnum).sourcejoinstring & "and 1=1 "
                                            Else
                                                deflookupstrings(varnum).sourcejoinstring = deflookupstrings(varnum).sourcejoinstring & "and " & ddinforow(i).Item("sourcetablename") & ".[" & ddinforow(i).Item("IndexFieldName" & cid) & "]=" & IIf(Left(lookupvalues(cid), 1) = "[", ddinforow(i).Item("datatablename" & cid) & "." & lookupvalues(cid), lookupvalues(cid)) & " "
                                            End If
                                        End If
                                    End If

                                Next
                                ' Closes the parenthesis opened by this table's first slot; a
                                ' table with no qualifying slot adds nothing.
                                If ci <> "" Then deflookupstrings(varnum).sourcejoinstring = deflookupstrings(varnum).sourcejoinstring & ") "
                            End If

                            ' The first phase-requiring table in gSubModule order becomes DT1X,
                            ' including the lookup table itself, and later tables link to it.
                            If gSubModule(kkkk).RequiresPhase And DT1X = "" Then
                                DT1X = gSubModule(kkkk).DataTableName
                            End If

                        End If

                    Next

                    ' A PhaseName target from an "lkp" table whose value field is not PhaseName
                    ' reads its phase from that value field. Otherwise the phase comes from
                    ' whatever DT1X was left as by the join loop.
                    If deflookupstrings(varnum).destmatchonphase Then
                        If srcrow.Item("datafieldname") = "PhaseName" And InStr(1, ddinforow(i).Item("sourcetablename"), "lkp") <> 0 And ddinforow(i).Item("fieldnameforvalue") <> "PhaseName" Then
                            deflookupstrings(varnum).sourcescratchsourcefields = deflookupstrings(varnum).sourcescratchsourcefields & "," & ddinforow(i).Item("sourcetablename") & "." & ddinforow(i).Item("fieldnameforvalue")
                        Else
                            deflookupstrings(varnum).sourcescratchsourcefields = deflookupstrings(varnum).sourcescratchsourcefields & "," & DT1X & ".PhaseName"
                        End If
                        deflookupstrings(varnum).sourcescratchdestfields = deflookupstrings(varnum).sourcescratchdestfields & ",PhaseName"

                    End If
                    If deflookupstrings(varnum).destmatchonseason Then
                        If srcrow.Item("datafieldname") = "Season" And InStr(1, ddinforow(i).Item("sourcetablename"), "lkp") <> 0 And ddinforow(i).Item("fieldnameforvalue") <> "Season" Then
                            deflookupstrings(varnum).sourcescratchsourcefields = deflookupstrings(varnum).sourcescratchsourcefields & "," & ddinforow(i).Item("sourcetablename") & "." & ddinforow(i).Item("fieldnameforvalue")
                        Else
                            deflookupstrings(varnum).sourcescratchsourcefields = deflookupstrings(varnum).sourcescratchsourcefields & "," & DT2X & ".Season"
                        End If
                        deflookupstrings(varnum).sourcescratchdestfields = deflookupstrings(varnum).sourcescratchdestfields & ",Season"
                    End If


                    ' The destination join starts from the destination table, and the DT variables
                    ' are cleared because they now describe destination-side tables.
                    deflookupstrings(varnum).destjoinstring = srcrow.Item("datatablename")
                    DT1X = ""
                    DT2X = ""
                    DT3X = ""
                    DT4X = ""
                    ' note that the region here will seem a bit strange to have the destination lookup table outer because you normally
                    ' want the data table to be outer and have all the records from lookup that were found in the data table selected
                    ' (like outer left join) but in this case you can want are added managed data record with all the lookup values.
                    ' managed data records only can be added to sub-modules that dont have lookups or sub-modules that have been added manually
                    ' or states with master config input sheets.
                    ' so, in this case we want to add all the lookup values (in the lookup tables) and then look to see if the managed
                    ' records in the lookup for the default values already exist and only insert lookups records that dont have managed
                    ' records.  so what we are starting with here is always inserting rows in the lookup table into the datatable.
                    ' we do not delete lookup table records when checking to see if a new default record needs to be added to the
                    ' managed record data table.
                    ' the LineID question is tricky because linevalue isnt unique.  there can be more than one record that has a value
                    ' in the lookup table and would insert a value, but those lines already have managed line records.   and it could
                    ' be hard to figure that out without a lineid.
                    For kkkk = 1 To UBound(gSubModule) Step 1

                        ' Notes whether the destination table is phased (DT1X), land-use based
                        ' (DT3X) or the construction equipment mitigation table (DT4X). These
                        ' select the extra link conditions below.
                        If srcrow.Item("datatablename") = gSubModule(kkkk).DataTableName Then
                            If gSubModule(kkkk).RequiresPhase Then DT1X = gSubModule(kkkk).DataTableName
                            If gSubModule(kkkk).RequiresLandUse Then DT3X = gSubModule(kkkk).DataTableName
                            If gSubModule(kkkk).DataTableName = "tblConstEquipMitigation" Then DT4X = gSubModule(kkkk).DataTableName
                            Exit For
                        End If
                    Next
                    ' Walks gSubModule in reverse. Each other submodule table in sourcetables with
                    ' a qualifying slot is left-joined on 1=1 plus any land-use, equipment-type or
                    ' phase link that applies.
                    For kkkk = UBound(gSubModule) To 1 Step -1

                        If InStr(1, deflookupstrings(varnum).sourcetables & ",", "," & gSubModule(kkkk).DataTableName & ",") <> 0 Then
                            If gSubModule(kkkk).DataTableName <> srcrow.Item("datatablename") Then
                                ci = ""
                                For cid = 1 To 7
                                    If gSubModule(kkkk).DataTableName = ddinforow(i).Item("datatablename" & cid) & "" And (ddinforow(i).Item("IndexFieldName" & cid) & "" <> "" Or InStr(1, joinkeyfields, "," & ddinforow(i).Item("DataFieldName" & cid) & ",") <> 0) Then
                                        If ci = "" Then
                                            ' Only the first qualifying slot of a table adds the
                                            ' join; later slots of the same table add nothing,
                                            ' because the else branch is empty.
                                            deflookupstrings(varnum).destjoinstring = "(" & deflookupstrings(varnum).destjoinstring & " left join " & ddinforow(i).Item("datatablename" & cid) & " on 1=1 "
                                            ' The subtype column name is built from the table name
                                            ' minus "tbl". A table tblX is joined on
                                            ' tblX.XLandUseSubType, which matches the pattern of
                                            ' the subtype names in joinkeyfields.
                                            If ddinforow(i).Item("datafieldname" & cid) & "" = "LandUseType" And DT3X <> "" Then
                                                deflookupstrings(varnum).destjoinstring = deflookupstrings(varnum).destjoinstring & "and tblLandUse.LandUseSubType=" & DT3X & "." & Replace(DT3X, "tbl", "", 1) & "LandUseSubType "
                                            End If
                                            If ddinforow(i).Item("datafieldname" & cid) & "" = "OffRoadEquipmentType" And DT4X <> "" Then
                                                deflookupstrings(varnum).destjoinstring = deflookupstrings(varnum).destjoinstring & "and tblOffRoadEquipment.OffRoadEquipmentType=" & DT4X & ".ConstMitigationEquipmentType "
                                            End If
                                            ' The phase link uses DT1X, the destination table when
                                            ' it is phased; otherwise it is the first phased table
                                            ' met in this reverse walk.
                                            If gSubModule(kkkk).RequiresPhase And DT1X <> "" Then
                                                deflookupstrings(varnum).destjoinstring = deflookupstrings(varnum).destjoinstring & "and " & DT1X & ".PhaseName=" & ddinforow(i).Item("datatablename" & cid) & ".PhaseName "
                                            End If
                                            If gSubModule(kkkk).RequiresSeason And DT2X <> "" Then
                                                deflookupstrings(varnum).destjoinstring = deflookupstrings(varnum).destjoinstring & "and " & DT2X & ".Season=" & ddinforow(i).Item("datatablename" & cid) & ".Season "
                                            End If
                                            ci = gSubModule(kkkk).DataTableName
                                        Else

                                        End If
                                    End If
                                Next
                                ' Closes the parenthesis opened for this table.
                                If ci <> "" Then deflookupstrings(varnum).destjoinstring = deflookupstrings(varnum).destjoinstring & ") "
                            End If

                            If gSubModule(kkkk).RequiresPhase And DT1X = "" Then
                                DT1X = gSubModule(kkkk).DataTableName
                            End If
                        End If
                    Next

                    ' Appends LineID and the coalesced PhaseName in the same order as the
                    ' destination scratch column list above, so an insert of the select list lines
                    ' up column by column.
                    deflookupstrings(varnum).destscratchsourcefields = deflookupstrings(varnum).destscratchsourcefields & IIf(deflookupstrings(varnum).destneedslineid, "," & srcrow.Item("datatablename") & ".LineID", "") & _
                                                                                                                        IIf(deflookupstrings(varnum).destmatchonphase, ",coalesce(" & DT1X & ".PhaseName,'')", "") & _
                                                                                                                        IIf(deflookupstrings(varnum).destmatchonseason, ",coalesce(" & DT2X & ".Season,'') as SeasonX", "")
                    ' Phased entries also match the scratch tables on PhaseName, and PhaseName
                    ' becomes the null test for unmatched source rows.
                    If deflookupstrings(varnum).destmatchonphase Then
                        deflookupstrings(varnum).destsourcejoinstring = deflookupstrings(varnum).destsourcejoinstring & "and clcDefaultLookupDestScratchTable.PhaseName=clcDefaultLookupSourceScratchTable.PhaseName "
                        deflookupstrings(varnum).destsourcejoinfieldsnull = "and clcDefaultLookupDestScratchTable.PhaseName is null"
                    End If
                    If deflookupstrings(varnum).destmatchonseason Then
                        deflookupstrings(varnum).destsourcejoinstring = deflookupstrings(varnum).destsourcejoinstring & "and clcDefaultLookupDestScratchTable.Season=clcDefaultLookupSourceScratchTable.Season "
                        deflookupstrings(varnum).destsourcejoinfieldsnull = "and clcDefaultLookupDestScratchTable.Season is null"
                    End If
                    ' With no conditions, the scratch tables are joined on 1=1. Otherwise Mid from
                    ' position 5 drops the first "and ", so "and A=B and C=D " becomes "on A=B and
                    ' C=D ".
                    If deflookupstrings(varnum).destsourcejoinstring = "" Then
                        deflookupstrings(varnum).destsourcejoinstring = "clcDefaultLookupSourceScratchTable left join clcDefaultLookupDestScratchTable on 1=1 "
                    Else
                        deflookupstrings(varnum).destsourcejoinstring = "clcDefaultLookupSourceScratchTable left join clcDefaultLookupDestScratchTable on " & Mid(deflookupstrings(varnum).destsourcejoinstring, 5)
                    End If
                    ' fldsall collects case expressions that flag each row with 1 when it needs a
                    ' new line, and is later appended to the lookup group-by list.
                    fldsall = ""
                    If deflookupstrings(varnum).destSubModule.HasDefaultTable Then
                        ' The default table name is the destination name with "tbl" replaced by
                        ' "def", such as tblLandUse giving defLandUse. It is joined on LineID when
                        ' the submodule has line IDs, and on 1=1 otherwise.
                        deflookupstrings(varnum).deftablejoinstring = "left join " & (Replace(deflookupstrings(varnum).desttablename, "tbl", "def")) & " on " & IIf(deflookupstrings(varnum).destSubModule.HasLineID, Replace(deflookupstrings(varnum).desttablename, "tbl", "def") & ".LineID=clcDefaultLookupDestScratchTable.LineID ", "1=1 ")
                    Else
                        ' With no default table, "1=0" is never true, so no default line is ever
                        ' added.
                        deflookupstrings(varnum).neednewlinestringdef = "1=0"
                    End If

                    ' When new equipment records are blocked, off-road equipment never gets new
                    ' data lines. Its def table still gets a line where no matching default LineID
                    ' exists.
                    If gForcingNoNewEquipmentRecords And deflookupstrings(varnum).desttablename = "tblOffRoadEquipment" Then
                        deflookupstrings(varnum).neednewlinestring = "1=0"
                        If deflookupstrings(varnum).destSubModule.HasDefaultTable Then
                            deflookupstrings(varnum).neednewlinestringdef = Replace(deflookupstrings(varnum).desttablename, "tbl", "def") & ".LineID is null"
                            fldsall = fldsall & ",case when " & deflookupstrings(varnum).neednewlinestringdef & " then 1 else 0 end"
                        End If
                    ElseIf srcrow.Item("DefaultValueGrouping") & "" = "Constant" Then
                        If Not (deflookupstrings(varnum).destneedslineid) Then
                            deflookupstrings(varnum).sourcejoinstring = "(select 0 as junk) as q"
                            sss = "select * from " & deflookupstrings(varnum).desttablename
                            queries.RunQuery(sss, tmptable2)
                            ' The test is baked in as "1>N" using the row count of the table at
                            ' the time of this call: with 0 rows "1>0" is true, with 3 rows "1>3"
                            ' is false.
                            deflookupstrings(varnum).neednewlinestring = "1>" & tmptable2.Rows.Count
                            If deflookupstrings(varnum).destSubModule.HasDefaultTable Then
                                sss = "select * from " & (Replace(deflookupstrings(varnum).desttablename, "tbl", "def"))
                                queries.RunQuery(sss, tmptable2)
                                deflookupstrings(varnum).neednewlinestringdef = "1>" & tmptable2.Rows.Count
                            End If
                            deflookupstrings(varnum).destsourcejoinfieldsnull = "and 1=0 "
                        Else
                            deflookupstrings(varnum).neednewlinestringdef = "1=0"
                            deflookupstrings(varnum).neednewlinestring = "1=0"
                            deflookupstrings(varnum).destsourcejoinfieldsnull = "and 1=0 "
                        End If
                    ElseIf Not (deflookupstrings(varnum).destneedslineid) Then
                        ' Without LineID, the same empty-table test decides whether a single new
                        ' line is added.
                        sss = "select * from " & deflookupstrings(varnum).desttablename
                        queries.RunQuery(sss, tmptable2)
                        deflookupstrings(varnum).neednewlinestring = "1>" & tmptable2.Rows.Count
                        If deflookupstrings(varnum).destSubModule.HasDefaultTable Then
                            sss = "select * from " & (Replace(deflookupstrings(varnum).desttablename, "tbl", "def"))
                            queries.RunQuery(sss, tmptable2)
                            deflookupstrings(varnum).neednewlinestringdef = "1>" & tmptable2.Rows.Count
                        End If
                    ElseIf deflookupstrings(varnum).destsourcejoinfieldsnull = "" Then
                        ' With LineID but no key-based null test, a source row needs a new line
                        ' when no destination scratch row matched it, which leaves LineID null.
                        deflookupstrings(varnum).neednewlinestring = "clcDefaultLookupDestScratchTable.LineID is null"
                        fldsall = ",case when " & deflookupstrings(varnum).neednewlinestring & " then 1 else 0 end"
                        If deflookupstrings(varnum).destSubModule.HasDefaultTable Then
                            deflookupstrings(varnum).neednewlinestringdef = Replace(deflookupstrings(varnum).desttablename, "tbl", "def") & ".LineID is null"
                            fldsall = fldsall & ",case when " & deflookupstrings(varnum).neednewlinestringdef & " then 1 else 0 end"
                        End If
                    Else
                        ' Otherwise the stored null test, minus its leading "and ", decides which
                        ' source rows need a new line.
                        deflookupstrings(varnum).neednewlinestring = Mid(deflookupstrings(varnum).destsourcejoinfieldsnull, 5)
                        fldsall = ",case when " & deflookupstrings(varnum).neednewlinestring & " then 1 else 0 end"
                        If deflookupstrings(varnum).destSubModule.HasDefaultTable Then
                            deflookupstrings(varnum).neednewlinestringdef = Replace(deflookupstrings(varnum).desttablename, "tbl", "def") & ".LineID is null"
                            fldsall = fldsall & ",case when " & deflookupstrings(varnum).neednewlinestringdef & " then 1 else 0 end"
                        End If
                    End If
                    ' Builds the source group-by list from the select list. For Constant entries
                    ' the value expression is removed; for others, the empty search string leaves
                    ' the list whole. Each " as FieldValueN" alias is then stripped, because GROUP
                    ' BY takes expressions, not aliases.
                    deflookupstrings(varnum).sourcegroupbystring = Replace(deflookupstrings(varnum).sourcescratchsourcefields, deflookupstrings(varnum).sourcegroupbystring, "")
                    For jjjj = 1 To 7 Step 1
                        deflookupstrings(varnum).sourcegroupbystring = Replace(deflookupstrings(varnum).sourcegroupbystring, " as FieldValue" & jjjj, "")
                    Next
                    ' The null test becomes a WHERE clause by replacing its leading "and " with
                    ' "where ".
                    If deflookupstrings(varnum).destsourcejoinfieldsnull <> "" Then deflookupstrings(varnum).destsourcejoinfieldsnull = "where " & Mid(deflookupstrings(varnum).destsourcejoinfieldsnull, 5)
                    If varnum > 1 Then
                        ' Merges into the previous entry only when every fragment that shapes the
                        ' query is identical. For Constant entries the source scratch lists are
                        ' not compared, since they hold the value expression itself.
                        If deflookupstrings(varnum).defaultvaluegrouping = deflookupstrings(varnum - 1).defaultvaluegrouping And deflookupstrings(varnum).destjoinstring = deflookupstrings(varnum - 1).destjoinstring And deflookupstrings(varnum).destmatchonphase = deflookupstrings(varnum - 1).destmatchonphase And deflookupstrings(varnum).destmatchonseason = deflookupstrings(varnum - 1).destmatchonseason And deflookupstrings(varnum).destneedslineid = deflookupstrings(varnum - 1).destneedslineid And deflookupstrings(varnum).destscratchdestfields = deflookupstrings(varnum - 1).destscratchdestfields And deflookupstrings(varnum).destscratchdestfieldsdef = deflookupstrings(varnum - 1).destscratchdestfieldsdef And deflookupstrings(varnum).destscratchsourcefields = deflookupstrings(varnum - 1).destscratchsourcefields And deflookupstrings(varnum).destsourcejoinfieldsnull = deflookupstrings(varnum - 1).destsourcejoinfieldsnull And deflookupstrings(varnum).destsourcejoinstring = deflookupstrings(varnum - 1).destsourcejoinstring And deflookupstrings(varnum).desttablename = deflookupstrings(varnum - 1).desttablename And deflookupstrings(varnum).lookupjoinfields = deflookupstrings(varnum - 1).lookupjoinfields And deflookupstrings(varnum).lookuptablename = deflookupstrings(varnum - 1).lookuptablename And deflookupstrings(varnum).neednewlinestring = deflookupstrings(varnum - 1).neednewlinestring And deflookupstrings(varnum).neednewlinestringdef = deflookupstrings(varnum - 1).neednewlinestringdef And deflookupstrings(varnum).sourcetables = deflookupstrings(varnum - 1).sourcetables And (IIf(srcrow.Item("DefaultValueGrouping") & "" = "Constant", True, deflookupstrings(varnum).sourcescratchdestfields = deflookupstrings(varnum - 1).sourcescratchdestfields And deflookupstrings(varnum).sourcescratchsourcefields = deflookupstrings(varnum - 1).sourcescratchsourcefields)) And deflookupstrings(varnum).sourcegroupbystring = deflookupstrings(varnum - 1).sourcegroupbystring Then
                            foundcount = foundcount + 1
                            ' Numbers the previous value alias and appends this one. The first
                            ' merge turns "A as LookupValue" into "A as LookupValue1,B as
                            ' LookupValue", and the next merge gives "... B as LookupValue2,C as
                            ' LookupValue", so the newest value always keeps the plain LookupValue
                            ' alias.
                            deflookupstrings(varnum - 1).fieldforvalue = deflookupstrings(varnum - 1).fieldforvalue & foundcount & "," & deflookupstrings(varnum).fieldforvalue
                            ' The previous last assignment is renumbered to match its alias, and
                            ' the new field takes LookupValue, in step with fieldforvalue.
                            deflookupstrings(varnum - 1).setdestfields = deflookupstrings(varnum - 1).setdestfields & IIf(Right(deflookupstrings(varnum - 1).setdestfields, 11) = "LookupValue", foundcount, "") & ",[" & srcrow.Item("datafieldname") & "]=LookupValue"
                            deflookupstrings(varnum - 1).setdestfieldsdef = deflookupstrings(varnum - 1).setdestfieldsdef & IIf(Right(deflookupstrings(varnum - 1).setdestfieldsdef, 11) = "LookupValue", foundcount, "") & ",[Default" & srcrow.Item("datafieldname") & "]=LookupValue"
                            deflookupstrings(varnum - 1).destfields = deflookupstrings(varnum - 1).destfields & ",[" & srcrow.Item("datafieldname") & "]"
                            deflookupstrings(varnum - 1).destfieldsdef = deflookupstrings(varnum - 1).destfieldsdef & ",[Default" & srcrow.Item("datafieldname") & "]"
                            deflookupstrings(varnum - 1).lookupgroupbystring = deflookupstrings(varnum - 1).lookupgroupbystring & deflookupstrings(varnum).lookupgroupbystring
                            deflookupstrings(varnum - 1).forcedefaultfields = deflookupstrings(varnum - 1).forcedefaultfields & deflookupstrings(varnum).forcedefaultfields
                            ' The merged entry is dropped, and its field lives on in the previous
                            ' entry.
                            varnum = varnum - 1
                            ReDim Preserve deflookupstrings(varnum)
                        Else
                            ' Adjacent entries that cannot merge raise this message and stay
                            ' separate, each with its own new-line flags.
                            MsgBox("bad setup")
                            deflookupstrings(varnum).lookupgroupbystring = deflookupstrings(varnum).lookupgroupbystring & fldsall
                        End If
                    Else
                        ' The first entry is never compared and simply gets its new-line flags.
                        deflookupstrings(varnum).lookupgroupbystring = deflookupstrings(varnum).lookupgroupbystring & fldsall
                    End If
                End If
            Next
        Next

    End Sub


End Class
