Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe

Partial Public Class clsCalculations

    Friend Sub ReTotalEmissions(ByVal SubModule As udtSubModuleInfo, ByVal PhaseName As String, ByVal Season As String)

        Dim ChemList() As String
        Dim ChemListAlias() As String
        Dim strChemList As String
        Dim strFilterNoYear As String
        Dim PhaseFilter As String
        Dim SeasonFilter As String

        Dim MyQuery As String
        Dim strWhere As String


        frmMain.ProgressBar1.Visible = True
        ' Adds to the current maximum so any earlier progress is kept. Value is stepped four times
        ' in this method.
        frmMain.ProgressBar1.Maximum += 4
        frmMain.ProgressBar1.Value += 1

        frmMain.lblWaitMessage.Text = "Totaling Emissions"
        frmMain.lblWaitMessage.Refresh()
        frmMain.Refresh()
        Cursor.Current = Cursors.WaitCursor

        PhaseFilter = queries.GetPhaseFilter(SubModule, PhaseName, False)
        SeasonFilter = queries.GetSeasonFilter(SubModule, Season, False)
        strWhere = ""
        If SubModule.SubModuleID <> 0 Then strWhere = strWhere & "and submoduleid=" & SubModule.SubModuleID & " "
        If SeasonFilter <> "" Then strWhere = strWhere & "and season=" & SeasonFilter & " "
        ' Taken before the phase condition is added, because clcEmissionsTotals has no phase
        ' column and is cleared by submodule and season only.
        strFilterNoYear = strWhere
        If PhaseFilter <> "" Then strWhere = strWhere & "and phasename=" & PhaseFilter & " "
        ' Mid from 5 drops the leading "and ", so "and submoduleid=3 and season=x " becomes "where
        ' (submoduleid=3 and season=x) ".
        If strWhere <> "" Then strWhere = "where (" & Mid(strWhere, 5) & ") "
        If strFilterNoYear <> "" Then strFilterNoYear = "where (" & Mid(strFilterNoYear, 5) & ") "

        MyQuery = "delete from clcEmissionsByPhase " & strWhere
        queries.RunQuery(MyQuery)

        ' Grand total rows (SubModuleID 0) are always removed too, since they are rebuilt from all
        ' remaining rows. With no filter the whole table is cleared.
        MyQuery = "delete from clcEmissionsTotals " & IIf(strFilterNoYear = "", "", strFilterNoYear & "or SubModuleID=0")
        queries.RunQuery(MyQuery)

        GetFullChemList(ChemList, ChemListAlias)
        ' Element 0 of ChemList must be empty. With {"", "A", "B"}, Join gives "],[A],[B", Mid
        ' from 3 drops the leading "]," and the added "]" gives "[A],[B]".
        strChemList = Mid(Join(ChemList, "],["), 3) & "]"

        frmMain.ProgressBar1.Value += 1
        frmMain.lblWaitMessage.Text = "Totaling Emissions by Phase"
        frmMain.lblWaitMessage.Refresh()

        strWhere = "where submoduleid=" & SubModule.SubModuleID & " "
        ' The nested Replace turns "[A],[B]" into "sum([A]),sum([B])".
        MyQuery = "insert into clcEmissionsByPhase (SubModuleID,PhaseName,Season,EmissionsYear," & strChemList & _
                                    ") select SubModuleID,PhaseName,Season,EmissionsYear," & _
                                        Replace(Replace(strChemList, "[", "sum([", , , CompareMethod.Binary), "]", "])", , , CompareMethod.Binary) & _
                                    " from clcEmissionsDetail " & strWhere & _
                                    "group by SubModuleID,PhaseName,Season,EmissionsYear"
        queries.RunQuery(MyQuery)

        frmMain.ProgressBar1.Value += 1
        frmMain.lblWaitMessage.Text = "Totaling Emissions by Year and Season"
        frmMain.lblWaitMessage.Refresh()

        MyQuery = "insert into clcEmissionsTotals (SubModuleID,Season,EmissionsYear," & strChemList & _
                                    ") select SubModuleID,Season,EmissionsYear," & _
                                        Replace(Replace(strChemList, "[", "sum([", , , CompareMethod.Binary), "]", "])", , , CompareMethod.Binary) & _
                                    " from clcEmissionsByPhase " & strFilterNoYear & _
                                    "group by SubModuleID,Season,EmissionsYear"
        queries.RunQuery(MyQuery)

        frmMain.ProgressBar1.Value += 1
        frmMain.lblWaitMessage.Text = "Grand Totaling Emissions"
        frmMain.lblWaitMessage.Refresh()

        ' No SubModuleID 0 rows remain at this point, so the per-season, per-year grand totals sum
        ' only the submodule rows.
        MyQuery = "insert into clcEmissionsTotals (SubModuleID,Season,EmissionsYear," & strChemList & _
                                    ") select 0,c.Season,c.EmissionsYear," & _
                                        Replace(Replace(strChemList, "[", "sum([", , , CompareMethod.Binary), "]", "])", , , CompareMethod.Binary) & _
                                    " from clcEmissionsTotals as c group by c.Season,c.EmissionsYear"
        queries.RunQuery(MyQuery)
        ' Must run after the insert above, because it sums its SubModuleID 0 rows over all years.
        ' EmissionsYear 0 marks the all-year total.
        MyQuery = "insert into clcEmissionsTotals (SubModuleID,Season,EmissionsYear," & strChemList & _
                                    ") select 0,c.Season,0," & _
                                        Replace(Replace(strChemList, "[", "sum([", , , CompareMethod.Binary), "]", "])", , , CompareMethod.Binary) & _
                                    " from clcEmissionsTotals as c where c.submoduleid=0 group by c.Season"
        queries.RunQuery(MyQuery)

        frmMain.ProgressBar1.Visible = False
        frmMain.lblWaitMessage.Text = ""
        frmMain.lblWaitMessage.Refresh()
        Cursor.Current = Cursors.Arrow

    End Sub


    Friend Sub RecalculateEmissions(ByVal SubModule As udtSubModuleInfo, ByVal PhaseName As String, ByVal Season As String)

        Dim rstTemp As New DataTable

        Dim MyLineRow As DataRow
        Dim strInList As String
        Dim strinListNoSM As String
        Dim strQuery As String
        Dim strWhere As String
        Dim PhaseFilter As String

        '-- Start out by reestimating emissions
        frmMain.ProgressBar1.Visible = True
        frmMain.ProgressBar1.Maximum = 1
        frmMain.ProgressBar1.Value = 0
        frmMain.Refresh()
        Cursor.Current = Cursors.WaitCursor

        ' A result of "0" means no phase restriction.
        PhaseFilter = queries.GetPhaseFilter(SubModule, PhaseName, True)

        If SubModule.SubModuleID = 0 Then
            strWhere = ""
        Else
            strWhere = "where submoduleid=" & SubModule.SubModuleID & " "
        End If

        calcs.BreakOutPhaseYears()

        If SubModule.SubModuleID = 0 Then
            strQuery = "delete from clcEmissionsDetail"
            queries.RunQuery(strQuery)

            frmMain.ProgressBar1.Maximum += UBound(gSubModule)
            ' Index 0 of gSubModule is not calculated.
            For intIndex As Integer = 1 To UBound(gSubModule)
                frmMain.ProgressBar1.Value += 1
                frmMain.lblWaitMessage.Text = "Calculating " & gSubModule(intIndex).SubModuleName & " Emissions"
                frmMain.lblWaitMessage.Refresh()

                If gSubModule(intIndex).HasChemicalCalculations Then
                    CalculateTable(gSubModule(intIndex), PhaseFilter)
                End If

            Next intIndex

        Else

            strQuery = "select LineID from " & SubModule.DataTableName & " " & _
                        IIf(PhaseFilter = "0", "", "where PhaseName='" & Replace(PhaseName, "'", "''") & "'")
            queries.RunQuery(strQuery, rstTemp)

            strInList = ""
            strinListNoSM = ""
            For Each MyLineRow In rstTemp.Rows
                ' Keys take the form "SubModuleID;LineID" to match subModuleID+';'+LineID in
                ' clcEmissionsDetail.
                strInList = strInList & ",'" & SubModule.SubModuleID & ";" & MyLineRow("LineID") & "'"
                strinListNoSM = strinListNoSM & "," & MyLineRow("LineID") & "'"

            Next

            '-------- delete old calcs for the subModule being recalculated
            strQuery = "delete from clcEmissionsDetail where subModuleID+';'+LineID in(" & Mid(strInList, 2) & ")"
            frmMain.ProgressBar1.Value += 1

            frmMain.lblWaitMessage.Text = "Calculating " & SubModule.SubModuleName & " Emissions"
            frmMain.lblWaitMessage.Refresh()

            CalculateTable(SubModule, PhaseFilter)

        End If

        frmMain.lblWaitMessage.Text = ""
        frmMain.lblWaitMessage.Refresh()
        Cursor.Current = Cursors.Arrow

    End Sub


    Friend Sub CalculateTable(ByVal SubModule As udtSubModuleInfo, ByVal PhaseFilter As String)
        Throw New NotImplementedException("see issue 10")
    End Sub
End Class
