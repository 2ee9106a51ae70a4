' Sets up construction phases and pollutants and tracks which default-value fields wait on others.
' It numbers and dates the phases in tblConstructionPhase, seeds that table and tblPollutants from
' lookup data, and keeps the module-wide cascade and highlight lists. The same ordering
' (PhaseStartDate, DisplayOrder, LineID) drives both the numbering and the date chaining, so
' numbers and dates stay in step. PutFieldInCascadeList reads CascadeExceptionList, which it
' builds on its first call, and IsHighlightable reads gDontHighlightList, which
' GetListOfNonHighlightableFields must fill first.
Imports System.Data.SqlServerCe


Partial Public Class clsQueries

    ''' <summary>
    ''' Names of fields whose DefaultMethodName is empty, filled once from index 1 and then reused;
    ''' slot 0 is unused. Names in this list are stripped from every new waiting list.
    ''' </summary>
    Private CascadeExceptionList() As String



    ''' <summary>
    ''' Numbers phases 1..n in the query's order and rewrites PhaseNumber row by row. It also keeps
    ''' gPhaseName valid: the current value survives only if some phase has that exact non-empty
    ''' name.
    ''' </summary>
    Friend Sub AssignPhaseNumbers()

        Dim dt As New DataTable
        Dim strsql As String
        Dim nNumber As Long
        Dim strPhaseName As String = ""
        Dim blnNameAssigned As Boolean
        strsql = "select LineID,PhaseName " & _
                 "from tblConstructionPhase " & _
                 "left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType " & _
                 "order by PhaseStartDate,DisplayOrder,LineID"
        queries.RunQuery(strsql, dt)

        nNumber = 0

        'sort by phase start date, and then by line id
        For Each dw As DataRow In dt.Rows
            nNumber = nNumber + 1
            strsql = "update tblConstructionPhase set PhaseNumber=" & nNumber & " where LineID=" & dw!LineID
            queries.RunQuery(strsql, Nothing)
            ' Remembers the first phase's name as the fallback. With no rows it stays empty, so
            ' gPhaseName becomes empty.
            If strPhaseName = "" Then strPhaseName = dw!PhaseName & ""
            If gPhaseName = (dw!PhaseName & "") And gPhaseName <> "" Then blnNameAssigned = True
        Next

        If Not blnNameAssigned Then gPhaseName = strPhaseName


    End Sub
    ''' <summary>
    ''' Chains phase dates: each phase starts the day after the previous phase ends, and its end
    ''' date comes from a SQL formula. When cascadeDefaults is false, both tblConstructionPhase and
    ''' defConstructionPhase get the computed dates. When it is true, only the default columns are
    ''' written, and the chain follows each row's stored PhaseEndDate.
    ''' </summary>
    Friend Sub AssignPhaseDates(ByVal cascadeDefaults As Boolean)
        Dim dt As New DataTable
        Dim dt3 As New DataTable
        Dim strStartDateNeededForNextOne As String 'as yyyy/mm/dd
        Dim strEndDate As String 'as yyyy/mm/dd
        Dim formula As String
        Dim strSql As String
        'We get the formula to to calc end date
        'run through the phases in order
        strSql = "select * from tblConstructionPhase " & _
                "left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType " & _
                "order by PhaseStartDate,DisplayOrder,LineID"
        queries.RunQuery(strSql, dt)
        If dt.Rows.Count > 0 Then
            ' Only the first phase's own start date seeds the chain; the later phases' stored
            ' start dates are ignored.
            If (dt.Rows(0)!PhaseStartDate & "") = "" Then
                strStartDateNeededForNextOne = ""
            Else
                Dim dtm As Date
                dtm = CDate(dt.Rows(0)!PhaseStartDate & "")
                ' A first start of 2011/1/2 is replaced by January 1 of the year after the current
                ' one. Now.AddYears(1) gives the year, and the day and month are then forced to 1.
                If dtm = CDate("2011/1/2") Then
                    dtm = Now.AddYears(1)
                    dtm = New Date(dtm.Year, 1, 1)
                End If
                strStartDateNeededForNextOne = dtm.ToString("yyyy/MM/dd")
            End If
        End If
        For Each dw As DataRow In dt.Rows

            ' An empty start date gives an empty end date, and both are written as SQL null.
            If strStartDateNeededForNextOne = "" Then
                strEndDate = ""
            Else
                formula = WeekdaySensitiveEndDateCalcString

                ' The template's placeholders are swapped for literal values: the start date as a
                ' quoted yyyy/MM/dd string, and day counts as numbers, or null when they are zero
                ' or blank.
                formula = Replace(formula, "[PhaseStartDate]", IIf(strStartDateNeededForNextOne = "", "null", "'" & CDate(strStartDateNeededForNextOne).ToString("yyyy/MM/dd") & "'"))
                formula = Replace(formula, "[NumDaysWeek]", IIf(Val(dw!NumDaysWeek & "") = 0, "null", dw!NumDaysWeek & ""))
                formula = Replace(formula, "[NumDaysPhase]", IIf(Val(dw!NumDays & "") = 0, "null", dw!NumDays & ""))


                ' The formula has no table of its own, so it is evaluated against a one-row dummy
                ' subquery to get a single PhaseEndDate value.
                strSql = "select " & formula & " as PhaseEndDate from (select 0 as junk) as q"
                queries.RunQuery(strSql, dt3)
                strEndDate = CDate((dt3.Rows(0)!PhaseEndDate)).ToString("yyyy/MM/dd") & ""
            End If


            If Not cascadeDefaults Then
                strSql = "update tblConstructionPhase set " & _
                            "PhaseStartDate=" & IIf(strStartDateNeededForNextOne = "", "null", "'" & strStartDateNeededForNextOne & "'") & ",PhaseEndDate=" & IIf(strEndDate = "", "null", "'" & strEndDate & "'") & " " & _
                            "where lineid=" & dw!LineID
                queries.RunQuery(strSql, Nothing)
            End If

            strSql = "update defConstructionPhase set " & _
                        "DefaultPhaseStartDate=" & IIf(strStartDateNeededForNextOne = "", "null", "'" & strStartDateNeededForNextOne & "'") & ",DefaultPhaseEndDate=" & IIf(strEndDate = "", "null", "'" & strEndDate & "'") & " " & _
                        "where lineid=" & dw!LineID
            queries.RunQuery(strSql, Nothing)

            If cascadeDefaults Then
                ' In cascade mode the next start comes from the PhaseEndDate read at the top of
                ' the method, not from strEndDate. A phase with a blank stored end therefore
                ' blanks only the next start, and the chain can pick up again wherever a row has
                ' an end date.
                If (dw!PhaseEndDate & "") = "" Then
                    strStartDateNeededForNextOne = ""
                Else
                    'figure new strstartdate for next iteration 
                    Dim DT1 As Date
                    Dim DT2 As Date
                    DT1 = CDate(dw!PhaseEndDate & "")
                    DT2 = DateAdd("d", 1, DT1.ToString("yyyy/MM/dd"))
                    strStartDateNeededForNextOne = DT2.ToString("yyyy/MM/dd")
                End If
            Else
                ' In normal mode a blank end date breaks the chain. Every later phase then gets
                ' null start and end dates, because each one inherits an empty start.
                If strEndDate = "" Then
                    strStartDateNeededForNextOne = ""
                Else
                    'figure new strstartdate for next iteration 
                    strStartDateNeededForNextOne = DateAdd("d", 1, strEndDate).ToString("yyyy/MM/dd")
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' Rebuilds tblPollutants from the parallel arrays that GetFullChemList fills, which are read
    ''' from index 1. Every pollutant is inserted as selected. LineID and DisplayOrder both equal
    ''' the array index.
    ''' </summary>
    Friend Sub FillPollutantTable()
        Dim chemlist() As String
        Dim fullchemlist() As String
        Dim strsql As String
        Dim lN As Long
        Dim i As Integer

        Call GetFullChemList(chemlist, fullchemlist)

        ' Finds the submodule entry that owns tblPollutants, because IncrementTableID needs it to
        ' advance that table's ID.
        For lN = 1 To UBound(gSubModule)
            If gSubModule(lN).DataTableName = "tblPollutants" Then Exit For
        Next
        If lN > UBound(gSubModule) Then MsgBox("Error")

        strsql = "delete from tblPollutants"
        queries.RunQuery(strsql, Nothing)

        ' The ID counter is advanced to one past the highest LineID about to be inserted. With 10
        ' chemicals it is set from 11.
        Call queries.IncrementTableID(gSubModule(lN), UBound(chemlist) + 1)

        For i = 1 To UBound(chemlist)
            ' CO2E, CH4, CO2 and N2O are typed GHG and all others Criteria. Quotes in names are
            ' doubled so the SQL literals stay intact.
            strsql = "insert into tblPollutants " & _
                     "(LineID,PollutantFullName,PollutantName,PollutantSelection,PollutantType,DisplayOrder) " & _
                     "select " & i & ",'" & Replace(fullchemlist(i), "'", "''") & "','" & Replace(chemlist(i), "'", "''") & "',1," & IIf(chemlist(i) = "CO2E" Or chemlist(i) = "CH4" Or chemlist(i) = "CO2" Or chemlist(i) = "N2O", "'GHG'", "'Criteria'") & "," & i

            queries.RunQuery(strsql, Nothing)
        Next

    End Sub
    ''' <summary>
    ''' Replaces all phases with one row per distinct PhaseType in lkpEquipList. The type doubles as
    ''' the phase name, with a 5-day week and a start date of 1/2/2011.
    ''' </summary>
    Friend Sub FillDefaultPhaseSequence()
        Dim dt As New DataTable
        Dim strsql As String
        Dim lN As Long

        Dim nNumber As Long

        strsql = "select distinct PhaseType, PhaseType as PhaseName from lkpEquipList"

        queries.RunQuery(strsql, dt)

        For lN = 1 To UBound(gSubModule)
            If gSubModule(lN).DataTableName = "tblConstructionPhase" Then Exit For
        Next
        If lN > UBound(gSubModule) Then MsgBox("Error")

        strsql = "delete from tblConstructionPhase"
        queries.RunQuery(strsql, Nothing)

        nNumber = 0

        For Each dw As DataRow In dt.Rows
            nNumber = nNumber + 1
            strsql = "insert into tblConstructionPhase (LineID,PhaseNumber,PhaseType,PhaseName,NumDaysWeek,PhaseStartDate)" & _
                     " values (" & nNumber & "," & nNumber & ",'" & Replace(dw!PhaseType, "'", "''") & "','" & Replace(dw!PhaseType, "'", "''") & "',5,'1/2/2011')"
            queries.RunQuery(strsql, Nothing)
        Next

        ' The counter is advanced past the last inserted LineID. For example, three phases give
        ' nNumber 3, and 4 is passed.
        Call queries.IncrementTableID(gSubModule(lN), nNumber + 1)

    End Sub

    ''' <summary>
    ''' Registers a field in gCascadeFieldTracking along with the fields it must wait for. Waiting
    ''' lists are strings of ",[name]" entries, such as ",[A],[B]". When an already-tracked field is
    ''' passed again, it is instead removed from every waiting list.
    ''' </summary>
    Friend Sub PutFieldInCascadeList(ByVal fieldname As String, ByVal SubModule As udtSubModuleInfo, ByVal cell As DataGridViewCell, ByVal ctl As Control)
        Dim dt As New DataTable
        Dim strsql As String
        Dim nN As Long
        Dim nJ As Long
        Dim nNumber As Long

        ' Built once per instance: later calls reuse the list even if sysSubModuleFields changes.
        If CascadeExceptionList Is Nothing Then
            nN = 0
            strsql = "select DataFieldName from sysSubModuleFields where coalesce(DefaultMethodName,'')='' " & _
                     "order by SubModuleID,GridFieldOrder"

            queries.RunQuery(strsql, dt)
            ReDim CascadeExceptionList(dt.Rows.Count)

            For Each dw As DataRow In dt.Rows
                nN = nN + 1
                CascadeExceptionList(nN) = dw!datafieldname
            Next
        End If

        For nN = 1 To UBound(gCascadeFieldTracking)
            If gCascadeFieldTracking(nN).fieldname = fieldname Then Exit For
        Next

        ' A match here means the loop exited early. Running off the end leaves nN at UBound+1,
        ' which means the field is new.
        If nN <= UBound(gCascadeFieldTracking) Then
            'found a clone so remove from everyone's waiting list
            For nJ = 1 To UBound(gCascadeFieldTracking)
                gCascadeFieldTracking(nJ).waitingonfieldlist = Replace(gCascadeFieldTracking(nJ).waitingonfieldlist, ",[" & fieldname & "]", "")
            Next

        Else
            'is in cascade
            'assign it to cascade list, find who it is waiting on, and put them in the list as well.
            strsql = ""
            ' The dropdown type can name up to seven source fields, datafieldname1 to
            ' datafieldname7.
            For nJ = 1 To 7
                strsql = strsql & ",datafieldname" & nJ

            Next
            strsql = "select DefaultValueGrouping" & strsql & " from sysSubModuleFields as smf " & _
                                           "inner join sysDropDownType on sysDropDownType.DropDownTypeName = smf.DefaultMethodName " & _
                                           "where DataFieldName='" & Replace(fieldname, "'", "''") & "'"

            queries.RunQuery(strsql, dt)
            ' A field whose DefaultMethodName matches no sysDropDownType row gets no tracking
            ' entry.
            If dt.Rows.Count > 0 Then
                nNumber = UBound(gCascadeFieldTracking) + 1
                ReDim Preserve gCascadeFieldTracking(nNumber)
                gCascadeFieldTracking(nNumber).fieldname = fieldname
                gCascadeFieldTracking(nNumber).submodule = SubModule
                gCascadeFieldTracking(nNumber).cell = cell
                gCascadeFieldTracking(nNumber).ctl = ctl
            End If
            For Each dw As DataRow In dt.Rows
                gCascadeFieldTracking(nNumber).defaultvaluegrouping = dw!DefaultValueGrouping & ""
                For nJ = 1 To 7
                    If dw("datafieldname" & nJ) & "" <> "" And dw("datafieldname" & nJ) & "" <> fieldname Then
                        'not null, not a label, and not self
                        'find out if field has already been added to list
                        If InStr(1, gCascadeListProcessed & ",", "," & dw("datafieldname" & nJ) & ",") = 0 Then
                            'was not added to list yet.
                            With gCascadeFieldTracking(nNumber)
                                .waitingonfieldlist = .waitingonfieldlist & ",[" & dw("datafieldname" & nJ) & "]"
                            End With

                        End If
                    End If
                Next

                For nJ = 1 To UBound(gCascadeFieldTracking)
                    ' Fields sharing a non-empty DefaultValueGrouping are filled together, so they
                    ' are taken out of each other's waiting lists in both directions.
                    If gCascadeFieldTracking(nJ).defaultvaluegrouping = gCascadeFieldTracking(nNumber).defaultvaluegrouping And nNumber <> nJ And gCascadeFieldTracking(nNumber).defaultvaluegrouping <> "" Then
                        gCascadeFieldTracking(nNumber).waitingonfieldlist = Replace(gCascadeFieldTracking(nNumber).waitingonfieldlist, ",[" & gCascadeFieldTracking(nJ).fieldname & "]", "")
                        gCascadeFieldTracking(nJ).waitingonfieldlist = Replace(gCascadeFieldTracking(nJ).waitingonfieldlist, ",[" & gCascadeFieldTracking(nNumber).fieldname & "]", "")
                    End If

                Next

                For nJ = 1 To UBound(CascadeExceptionList)
                    gCascadeFieldTracking(nNumber).waitingonfieldlist = Replace(gCascadeFieldTracking(nNumber).waitingonfieldlist, ",[" & CascadeExceptionList(nJ) & "]", "")
                Next
            Next
        End If


    End Sub

    ''' <summary>
    ''' Loads gDontHighlightList from index 1 with the fields that have a default method but whose
    ''' HighlightMismatches is 0.
    ''' </summary>
    Friend Sub GetListOfNonHighlightableFields()
        Dim dt As New DataTable
        Dim strsql As String
        Dim nN As Long
        strsql = "select DataFieldName from sysSubModuleFields " & _
                 "where HighlightMismatches=0 and coalesce(DefaultMethodName,'')<>''"
        queries.RunQuery(strsql, dt)
        ReDim gDontHighlightList(dt.Rows.Count)
        nN = 0
        For Each dw As DataRow In dt.Rows
            nN = nN + 1
            gDontHighlightList(nN) = dw!datafieldname
        Next
    End Sub

    ''' <summary>
    ''' Returns True unless the field appears in gDontHighlightList, scanned from index 1. The list
    ''' must already be loaded by GetListOfNonHighlightableFields.
    ''' </summary>
    Public Function IsHighlightable(ByVal fieldname As String) As Boolean
        Dim nN As Long
        IsHighlightable = True
        For nN = 1 To UBound(gDontHighlightList)
            If gDontHighlightList(nN) = fieldname Then
                IsHighlightable = False
                Exit For
            End If
        Next
    End Function

End Class
