' Applies looked-up default values to destination tables and their "def" counterparts, then
' optionally cascades the change to dependent fields. It works through one grouping of prebuilt
' SQL fragments at a time. For each grouping it refills two scratch tables and deletes or blanks
' destination lines the source no longer matches. One joined query then flags, per row, whether a
' line must be added. Each row becomes an insert or an update, with new LineIDs drawn from a block
' reserved through IncrementTableID. The cascade stage shares global lists with
' PutFieldInCascadeList and datagridhandling.CheckForTriggers, and reports progress on frmMain.
Imports System.Data.SqlServerCe

Partial Public Class clsQueries
    ''' <summary>
    ''' deflookupstrings is read from index 1, so element 0 is ignored; its list fields are
    ''' comma-led strings such as ",A,B", which is why Mid(...,2) recurs to drop the first comma.
    ''' cell and ctl are only handed on to the cascade calls, and allowCascades also reaches
    ''' AssignPhaseDates.
    ''' </summary>
    Friend Sub PerformOffScreenDefaultValueLookups(ByVal allowCascades As Boolean, _
                                                   ByVal cell As System.Windows.Forms.DataGridViewCell, _
                                                   ByVal ctl As System.Windows.Forms.Control, _
                                                   ByVal deflookupstrings() As Globals.udtDefaultValueLookupStrings)

        Dim strSQL As String
        Dim dtDefatultLookupSchema As New DataTable
        Dim dtWhatToLookup As New DataTable
        Dim iParameter As Long
        Dim cascadesubmodule As Globals.udtSubModuleInfo
        Dim strLineIDList As String
        Dim iLineIDStarter As Long
        Dim strDeleteQueries() As String

        ' Groupings run in array order, and each one's cascade finishes before the next grouping
        ' starts.
        For iGrouping As Long = 1 To UBound(deflookupstrings)
            ' Both scratch tables are emptied per grouping so rows from the previous grouping
            ' cannot join into this one.
            strSQL = "delete from clcDefaultLookupDestScratchTable"
            queries.RunQuery(strSQL)
            strSQL = "delete from clcDefaultLookupSourceScratchTable"
            queries.RunQuery(strSQL)
            If deflookupstrings(iGrouping).destscratchdestfields <> "" Then
                ' The insert column list must hold bare column names, so both scratch-table
                ' prefixes are stripped. The " as SeasonX" alias is removed only from the group by
                ' copy, because a group by list cannot carry aliases.
                strSQL = "insert into clcDefaultLookupDestScratchTable (" & Mid(Replace(Replace(deflookupstrings(iGrouping).destscratchdestfields, "clcDefaultLookupDestScratchTable.", ""), "clcDefaultLookupSourceScratchTable.", ""), 2) & ") " & _
                         "select " & Mid(deflookupstrings(iGrouping).destscratchsourcefields, 2) & " " & _
                         "from " & deflookupstrings(iGrouping).destjoinstring & " " & _
                         IIf(deflookupstrings(iGrouping).destscratchsourcefields = "", "", "group by " & Mid(Replace(deflookupstrings(iGrouping).destscratchsourcefields, " as SeasonX", ""), 2))
                queries.RunQuery(strSQL)
            End If
            If deflookupstrings(iGrouping).sourcescratchdestfields <> "" Then
                ' Fills the source scratch table, optionally filtered by sourcefilter and grouped;
                ' an empty sourcegroupbystring leaves out the group by clause.
                strSQL = "insert into clcDefaultLookupSourceScratchTable (" & Mid(deflookupstrings(iGrouping).sourcescratchdestfields, 2) & ") " & _
                         "select " & Mid(deflookupstrings(iGrouping).sourcescratchsourcefields, 2) & " " & _
                         "from " & deflookupstrings(iGrouping).sourcejoinstring & " " & _
                         deflookupstrings(iGrouping).sourcefilter & " " & _
                         IIf(deflookupstrings(iGrouping).sourcegroupbystring = "", "", "group by " & Mid(deflookupstrings(iGrouping).sourcegroupbystring, 2))
                queries.RunQuery(strSQL)

            End If

            If deflookupstrings(iGrouping).destneedslineid = True Then
                ' Single quotes in the table name are doubled so the literal stays well formed.
                strSQL = "select UserCanAddToTable from sysSubModule where datatablename='" & Replace(deflookupstrings(iGrouping).desttablename, "'", "''") & "'"
                queries.RunQuery(strSQL, dtDefatultLookupSchema)
                ' VB's And binds tighter than Or, so this reads as (a forcing table is set and
                ' differs from this destination) Or (the destination does not allow user
                ' additions). In that case orphaned lines are deleted; otherwise their def fields
                ' are only blanked.
                If Globals.gForcingAllDefaultsSourceTable <> "" And Globals.gForcingAllDefaultsSourceTable <> deflookupstrings(iGrouping).desttablename Or Not ForceBoolean(dtDefatultLookupSchema.Rows(0)("UserCanAddToTable")) Then
                    ' Turning the left join into a right join, with the null-check clause pointed
                    ' at the source scratch table, selects destination LineIDs that have no
                    ' matching source row.
                    strSQL = "select LineID from " & Replace(deflookupstrings(iGrouping).destsourcejoinstring, "left join", "right join") & _
                             Replace(deflookupstrings(iGrouping).destsourcejoinfieldsnull, "clcDefaultLookupDestScratchTable", "clcDefaultLookupSourceScratchTable")
                    queries.RunQuery(strSQL, dtDefatultLookupSchema)
                    strLineIDList = ""
                    Dim r As DataRow
                    For Each r In dtDefatultLookupSchema.Rows
                        ' Builds ",id1,id2,..."; Mid at the call strips the leading comma.
                        strLineIDList = strLineIDList & "," & r("lineid")
                    Next

                    ' GetDeleteLinesQueryStrings fills strDeleteQueries, and its entries from
                    ' index 1 are run in order.
                    GetDeleteLinesQueryStrings(deflookupstrings(iGrouping).destSubModule, Mid(strLineIDList, 2), strDeleteQueries)
                    For iLineIDStarter = 1 To UBound(strDeleteQueries)
                        queries.RunQuery(strDeleteQueries(iLineIDStarter))
                    Next


                ElseIf ForceBoolean(dtDefatultLookupSchema.Rows(0)("UserCanAddToTable")) Then
                    strSQL = "select LineID from " & Replace(deflookupstrings(iGrouping).destsourcejoinstring, "left join", "right join") & _
                             Replace(deflookupstrings(iGrouping).destsourcejoinfieldsnull, "clcDefaultLookupDestScratchTable", "clcDefaultLookupSourceScratchTable")
                    queries.RunQuery(strSQL, dtDefatultLookupSchema)
                    strLineIDList = ""
                    Dim r As DataRow
                    For Each r In dtDefatultLookupSchema.Rows
                        strLineIDList = strLineIDList & "," & r("lineid")
                    Next


                    Dim strFieldValues() As String
                    Dim strFieldNames() As String
                    Dim strFieldNullFields As String

                    ' setdestfieldsdef holds "dest=source" pairs. For ",X=ColA,LineID=LineID",
                    ' Split gives "", "X=ColA", "LineID=LineID"; index 1 adds ",X=null" and index
                    ' 2 is skipped, so the loop starts at 1 to pass the empty first element.
                    strFieldValues = Split(deflookupstrings(iGrouping).setdestfieldsdef, ",")
                    strFieldNullFields = ""
                    For iParameter = 1 To UBound(strFieldValues)
                        strFieldNames = Split(strFieldValues(iParameter), "=")
                        If strFieldNames(1) <> "LineID" And Left(strFieldNames(1), 10) <> "FieldValue" Then
                            strFieldNullFields = strFieldNullFields & "," & strFieldNames(0) & "=null"
                        End If
                    Next

                    ' The update runs only when there is both something to null and at least one
                    ' orphaned LineID, so no "in()" clause with an empty list is built.
                    If strFieldNullFields <> "" And strLineIDList <> "" Then
                        ' Every "tbl" in the table name becomes "def" to address the def table.
                        strSQL = "update " & Replace(deflookupstrings(iGrouping).desttablename, "tbl", "def") & " set " & Mid(strFieldNullFields, 2) & " where lineid in(" & Mid(strLineIDList, 2) & ")"
                        queries.RunQuery(strSQL)
                    End If
                End If
            End If

            ' One query returns, per destination row, the scratch fields and the looked-up value.
            ' It also returns two 0/1 flags: NeedToAddLine for the destination table and
            ' NeedToAddLineDef for its def table, each computed from the matching condition
            ' string.
            strSQL = "select " & Mid(deflookupstrings(iGrouping).destscratchdestfields & "," & deflookupstrings(iGrouping).fieldforvalue & ",case when " & deflookupstrings(iGrouping).neednewlinestring & " then 1 else 0 end as NeedToAddLine,case when " & deflookupstrings(iGrouping).neednewlinestringdef & " then 1 else 0 end as NeedToAddLineDef", 2) & " " & _
                        "from ((" & deflookupstrings(iGrouping).destsourcejoinstring & ") " & _
                        "left join " & deflookupstrings(iGrouping).lookuptablename & " on " & Mid(deflookupstrings(iGrouping).lookupjoinfields, 5) & ") " & _
                        deflookupstrings(iGrouping).deftablejoinstring & _
                        IIf(deflookupstrings(iGrouping).destscratchdestfields + deflookupstrings(iGrouping).lookupgroupbystring = "", "", "group by " & Mid(deflookupstrings(iGrouping).destscratchdestfields + deflookupstrings(iGrouping).lookupgroupbystring, 2))
            queries.RunQuery(strSQL, dtDefatultLookupSchema)

            If deflookupstrings(iGrouping).destneedslineid = True Then
                ' The value IncrementTableID returns for 0 is taken as the first free LineID. The
                ' counter is then set past every row in the result, reserving a block. Subtracting
                ' 1 lets the increment at each added line yield the first ID. For example, a start
                ' of 50 and 3 rows reserve up to 53, and added lines get 50, 51, …
                iLineIDStarter = IncrementTableID(deflookupstrings(iGrouping).destSubModule, 0)
                IncrementTableID(deflookupstrings(iGrouping).destSubModule, iLineIDStarter + dtDefatultLookupSchema.Rows.Count)
                iLineIDStarter = iLineIDStarter - 1
            End If
            For Each r As DataRow In dtDefatultLookupSchema.Rows
                ' Rows flagged NeedToAddLine get a fresh LineID and an insert; the rest update the
                ' existing line.
                If ForceBoolean(r.Item("NeedToAddLine")) Then
                    iLineIDStarter = iLineIDStarter + 1
                    Dim strFieldValues() As String
                    Dim strFieldNames() As String
                    Dim strFieldValueFields As String
                    strFieldValues = Split(deflookupstrings(iGrouping).setdestfields, ",")
                    strFieldValueFields = ""
                    For iParameter = 1 To UBound(strFieldValues)
                        strFieldNames = Split(strFieldValues(iParameter), "=")
                        If strFieldNames(1) = "LineID" Then
                            ' Within this branch NeedToAddLine is true, so the new LineID is
                            ' always used here.
                            strFieldValueFields = strFieldValueFields & "," & IIf(CBool(r("NeedToAddLine")), iLineIDStarter, r("LineID"))
                        Else
                            Dim strDefaultValue As String
                            ' A Date column with an empty value is written as SQL null rather than
                            ' '' so the date conversion does not fail. Every other value is quoted
                            ' with its single quotes doubled.
                            If InStr(1, strFieldNames(0), "Date") <> 0 And r(strFieldNames(1)) & "" = "" Then
                                strDefaultValue = "null"
                            Else
                                strDefaultValue = "'" & Replace(r(strFieldNames(1)) & "", "'", "''") & "'"
                            End If
                            strFieldValueFields = strFieldValueFields & "," & strDefaultValue
                        End If
                    Next
                    If strFieldValueFields <> "" Then
                        ' Values are appended in setdestfields order, so destfields must list the
                        ' same columns in the same order.
                        strSQL = "insert into " & deflookupstrings(iGrouping).desttablename & " (" & Mid(deflookupstrings(iGrouping).destfields, 2) & ") " & _
                                    "SELECT " & Mid(strFieldValueFields, 2)
                        queries.RunQuery(strSQL)
                    End If
                Else
                    Dim strFieldValues() As String
                    Dim strFieldNames() As String
                    Dim strFieldValueFields As String
                    strFieldValues = Split(deflookupstrings(iGrouping).setdestfields, ",")
                    strFieldValueFields = ""
                    For iParameter = 1 To UBound(strFieldValues)
                        strFieldNames = Split(strFieldValues(iParameter), "=")
                        ' LineID is never updated; it only locates the row.
                        If strFieldNames(1) <> "LineID" Then
                            Dim strDefaultValue As String
                            If InStr(1, strFieldNames(0), "Date") <> 0 And r(strFieldNames(1)) & "" = "" Then
                                strDefaultValue = "null"
                            Else
                                strDefaultValue = "'" & Replace(r(strFieldNames(1)) & "", "'", "''") & "'"
                            End If
                            ' Fields in forcedefaultfields are overwritten outright. Any other
                            ' field is filled only when it is null or casts to ''. For
                            ' forcedefaultfields ",A,B", field A gets "A='v'", while C gets
                            ' "C=case when coalesce(cast(C as nvarchar),'') in ('') then 'v' else
                            ' C end".
                            If InStr(1, deflookupstrings(iGrouping).forcedefaultfields & ",", "," & strFieldNames(0) & ",") <> 0 Then
                                strFieldValueFields = strFieldValueFields & "," & strFieldNames(0) & "=" & strDefaultValue
                            Else
                                strFieldValueFields = strFieldValueFields & "," & strFieldNames(0) & "=case when coalesce(cast(" & strFieldNames(0) & " as nvarchar),'') in ('') then " & strDefaultValue & " else " & strFieldNames(0) & " end"
                            End If
                        End If
                    Next
                    If strFieldValueFields <> "" Then
                        If deflookupstrings(iGrouping).destneedslineid = True Then
                            ' A row without a LineID gets no update statement.
                            If r("LineID") & "" = "" Then
                                strSQL = ""
                            Else
                                strSQL = "update " & deflookupstrings(iGrouping).desttablename & " " & _
                                            "set " & Mid(strFieldValueFields, 2) & " " & _
                                            "where LineID=" & r("LineID")
                            End If
                        Else
                            ' Without LineIDs the update has no where clause and applies to every
                            ' row of the table.
                            strSQL = "update " & deflookupstrings(iGrouping).desttablename & " set " & Mid(strFieldValueFields, 2)
                        End If
                        If strSQL.Contains("tblConstructionPhase") = False Or strSQL.Contains("tblConstructionPhase") Then
                            queries.RunQuery(strSQL)
                        End If

                    End If

                End If

                ' The def table is handled separately from the destination table, from the same
                ' result row, with its own insert flag.
                If ForceBoolean(r.Item("NeedToAddLineDef")) Then
                    Dim strFieldValues() As String
                    Dim strFieldNames() As String
                    Dim strFieldValueFields As String
                    strFieldValues = Split(deflookupstrings(iGrouping).setdestfieldsdef, ",")
                    strFieldValueFields = ""
                    For iParameter = 1 To UBound(strFieldValues)
                        strFieldNames = Split(strFieldValues(iParameter), "=")
                        If strFieldNames(1) = "LineID" Then
                            ' A line just added to the destination table reuses its new LineID,
                            ' keeping the destination and def rows paired; otherwise the existing
                            ' LineID is used.
                            strFieldValueFields = strFieldValueFields & "," & IIf(CBool(r("NeedToAddLine")), iLineIDStarter, r("LineID"))
                        Else
                            Dim strDefaultValue As String
                            If InStr(1, strFieldNames(0), "Date") <> 0 And r(strFieldNames(1)) & "" = "" Then
                                strDefaultValue = "null"
                            Else
                                strDefaultValue = "'" & Replace(r(strFieldNames(1)) & "", "'", "''") & "'"
                            End If
                            strFieldValueFields = strFieldValueFields & "," & strDefaultValue
                        End If
                    Next
                    If strFieldValueFields <> "" Then
                        strSQL = "insert into " & Replace(deflookupstrings(iGrouping).desttablename, "tbl", "def") & " (" & Mid(deflookupstrings(iGrouping).destfieldsdef, 2) & ") " & _
                                    "SELECT " & Mid(strFieldValueFields, 2)
                        Try
                            ' A SqlCeException from this insert is ignored for tblOffRoadEquipment
                            ' and rethrown for every other table.
                            queries.RunQuery(strSQL)
                        Catch ex As SqlCeException
                            If deflookupstrings(iGrouping).desttablename = "tblOffRoadEquipment" Then
                            Else
                                Throw
                            End If
                        End Try
                    End If
                Else
                    Dim strFieldValues() As String
                    Dim strFieldNames() As String
                    Dim strFieldValueFields As String
                    strFieldValues = Split(deflookupstrings(iGrouping).setdestfieldsdef, ",")
                    strFieldValueFields = ""
                    For iParameter = 1 To UBound(strFieldValues)
                        strFieldNames = Split(strFieldValues(iParameter), "=")
                        ' Unlike the destination update, def fields are set unconditionally.
                        ' Columns whose source name starts with "FieldValue" are excluded, as is
                        ' LineID.
                        If strFieldNames(1) <> "LineID" And Left(strFieldNames(1), 10) <> "FieldValue" Then
                            Dim strDefaultValue As String
                            If InStr(1, strFieldNames(0), "Date") <> 0 And r(strFieldNames(1)) & "" = "" Then
                                strDefaultValue = "null"
                            Else
                                strDefaultValue = "'" & Replace(r(strFieldNames(1)) & "", "'", "''") & "'"
                            End If
                            strFieldValueFields = strFieldValueFields & "," & strFieldNames(0) & "=" & strDefaultValue
                        End If
                    Next
                    If strFieldValueFields <> "" Then
                        If deflookupstrings(iGrouping).destneedslineid = True Then
                            If r("LineID") & "" = "" Then
                                strSQL = ""
                            Else
                                strSQL = "update " & Replace(deflookupstrings(iGrouping).desttablename, "tbl", "def") & " " & _
                                            "set " & Mid(strFieldValueFields, 2) & " " & _
                                            "where LineID=" & r("LineID")
                            End If
                        Else
                            strSQL = "update " & Replace(deflookupstrings(iGrouping).desttablename, "tbl", "def") & " set " & Mid(strFieldValueFields, 2)
                        End If
                        queries.RunQuery(strSQL)
                    End If
                End If
            Next
            If deflookupstrings(iGrouping).destneedslineid = True Then
                ' The counter is rewritten to one past the last LineID actually used, which can be
                ' below the block reserved earlier when some rows were updates.
                IncrementTableID(deflookupstrings(iGrouping).destSubModule, iLineIDStarter + 1)
            End If


            ' After construction phases change, phase numbers and then phase dates are recomputed.
            If deflookupstrings(iGrouping).desttablename = "tblConstructionPhase" Then
                queries.AssignPhaseNumbers()
                queries.AssignPhaseDates(allowCascades)
            End If

            If allowCascades = True Then
                If deflookupstrings(iGrouping).defaultvaluegrouping <> "" Then
                    ' Moves this grouping to the end of the processed list without duplicating it.
                    ' For example, ",A,B" with grouping A becomes ",B," and then ",B,A".
                    gCascadeListProcessedGroupings = Replace(gCascadeListProcessedGroupings & ",", "," & deflookupstrings(iGrouping).defaultvaluegrouping & ",", ",") & deflookupstrings(iGrouping).defaultvaluegrouping
                End If
                Dim astrFieldNames() As String
                ' destfieldsdef is turned into plain field names: ",LineID" is removed, "[Default"
                ' becomes "[", and brackets are stripped at 255. So "[DefaultRate]" becomes
                ' "Rate".
                astrFieldNames = Split(Replace(Replace(deflookupstrings(iGrouping).destfieldsdef, ",LineID", ""), "[Default", "["), ",")
                For iLineIDStarter = 1 To UBound(astrFieldNames)
                    astrFieldNames(iLineIDStarter) = Replace(Replace(astrFieldNames(iLineIDStarter), "[", ""), "]", "")
                    ' Membership tests wrap the list and the name in commas so one name cannot
                    ' match inside another.
                    If InStr(1, gCascadeListProcessed & ",", "," & astrFieldNames(iLineIDStarter) & ",") = 0 Then
                        PutFieldInCascadeList(astrFieldNames(iLineIDStarter), deflookupstrings(iGrouping).destSubModule, cell, ctl)
                    End If
                Next
                Dim strFieldName As String
                For iLineIDStarter = 1 To UBound(astrFieldNames)
                    If InStr(1, gCascadeListProcessed & ",", "," & astrFieldNames(iLineIDStarter) & ",") = 0 Then
                        ' Maximum is raised together with Value so the bar advances one step
                        ' without Value passing Maximum.
                        frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + 1
                        frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
                        frmMain.lblWaitMessage.Text = ""
                        frmMain.lblWaitMessage.Refresh()

                        iParameter = 1
                        ' UBound is re-read on each pass, so the loop also reaches any entries
                        ' appended while it runs.
                        Do While iParameter <= UBound(gCascadeFieldTracking)
                            ' An entry whose waiting list is empty is ready. Marking it "done"
                            ' keeps later passes from handling it again.
                            If gCascadeFieldTracking(iParameter).waitingonfieldlist = "" Then
                                PutFieldInCascadeList(gCascadeFieldTracking(iParameter).fieldname, cascadesubmodule, gCascadeFieldTracking(iParameter).cell, gCascadeFieldTracking(iParameter).ctl)
                                gCascadeFieldTracking(iParameter).waitingonfieldlist = "done"
                                frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + 1
                                frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
                                frmMain.lblWaitMessage.Text = ""
                                frmMain.lblWaitMessage.Refresh()
                                ' Field triggers fire at most once per field name, tracked through
                                ' gCascadeListProcessed.
                                If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(iParameter).fieldname & ",") = 0 Then
                                    gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(iParameter).fieldname
                                    frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(iParameter).fieldname & IIf(gCascadeFieldTracking(iParameter).defaultvaluegrouping = "", "", " and related")
                                    frmMain.lblWaitMessage.Refresh()
                                    datagridhandling.CheckForTriggers(cascadesubmodule, False, gCascadeFieldTracking(iParameter).cell, gCascadeFieldTracking(iParameter).ctl, gCascadeFieldTracking(iParameter).fieldname)
                                End If
                                ' Constant-only triggers fire at most once per submodule, keyed as
                                ' the SubModuleID followed by "Constant". The four fields listed
                                ' below never start them.
                                If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(iParameter).submodule.SubModuleID & "Constant,") = 0 Then
                                    strFieldName = gCascadeFieldTracking(iParameter).fieldname
                                    Select Case strFieldName
                                        Case "TotalPopulation", "TotalEmployment", "TotalLotAcreage", "WorkerTripFactor"
                                        Case Else
                                            gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(iParameter).submodule.SubModuleID & "Constant"
                                            frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(iParameter).submodule.SubModuleName
                                            frmMain.lblWaitMessage.Refresh()
                                            datagridhandling.CheckForTriggers(gCascadeFieldTracking(iParameter).submodule, False, Nothing, Nothing, "ConstantsOnly")
                                    End Select
                                End If
                            End If
                            iParameter = iParameter + 1
                        Loop
                    End If
                Next
            End If
        Next
    End Sub

End Class
