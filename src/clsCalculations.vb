' Splits construction phases into calendar-day intervals and calendar years, then writes
' per-season maximum daily emission rates back into clcEmissionsDetail. GetMaximumDailyEmissions
' rebuilds the date-interval table from the phase dates and sums each pollutant per interval. It
' then pivots the highest sum per chemical into one row per year, mitigation flag and season.
' BreakOutPhaseYears fills clcPhaseYearBreakdown with per-year annual, summer and winter
' working-day counts, and GetDaysinRange computes each count. Every table these methods fill is
' cleared first, so a rerun replaces the earlier results.
Option Strict Off
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Partial Public Class clsCalculations

#Region "Methods"
   
    ''' <summary>
    ''' Runs in three stages, and each stage reads the previous stage's table: boundary dates, then
    ''' phase intervals in clcPhaseDateBreakdown, then interval sums in clcSumEmissionsForMax. The
    ''' last stage pivots the sums into clcEmissionsDetail. It expects clcEmissionsDetail to already
    ''' hold the per-phase detail rows for SubModuleID 4 to 11.
    ''' </summary>
    Friend Sub GetMaximumDailyEmissions()
        Dim dtUniqueChems As New DataTable
        Dim UniquePollutants() As String
        Dim UniquePollutantFullNames() As String
        ' Both arrays are filled by reference, and the pollutant loop below reads them from index
        ' 1.
        Call GetFullChemList(UniquePollutants, UniquePollutantFullNames)
        Dim sql As String
        Dim i As Long
        ' Clearing these work tables first keeps rows from an earlier run out of this run's sums
        ' and maxima.
        sql = "delete from clcSumEmissionsForMax"
        queries.RunQuery(sql, Nothing)

        sql = "delete from clcPhaseDateBreakdown"
        queries.RunQuery(sql, Nothing)

        'get all unique calendar days
        sql = "delete from clcDates"
        queries.RunQuery(sql, Nothing)
        ' Each phase adds four dates: its start, the day before, its end and the day after. These
        ' are the only points where the set of active phases can change.
        sql = "insert into clcDates ([Date]) select PhaseStartDate from tblConstructionPhase where PhaseStartDate is not null"
        queries.RunQuery(sql, Nothing)
        sql = "insert into clcDates ([Date]) select dateadd(dd,1,[PhaseEndDate]) from tblConstructionPhase where PhaseEndDate is not null"
        queries.RunQuery(sql, Nothing)
        sql = "insert into clcDates ([Date]) select PhaseEndDate from tblConstructionPhase where PhaseEndDate is not null"
        queries.RunQuery(sql, Nothing)
        sql = "insert into clcDates ([Date]) select dateadd(dd,-1,[PhaseStartDate]) from tblConstructionPhase where PhaseStartDate is not null"
        queries.RunQuery(sql, Nothing)

        Dim minyear As Long
        Dim maxyear As Long
        ' dtUniqueChems is reused as the scratch table for several unrelated queries. If no phase
        ' has dates, minyear is null, the interval stage is skipped, and clcPhaseDateBreakdown
        ' stays empty.
        sql = "select min(datepart(Year,[Date])) as minyear, max(datepart(Year,[Date])) as maxyear from clcDates"
        queries.RunQuery(sql, dtUniqueChems)
        If dtUniqueChems.Rows.Count <> 0 AndAlso Not IsDBNull(dtUniqueChems.Rows(0).Item("minyear")) Then
            minyear = dtUniqueChems.Rows(0).Item("minyear")
            maxyear = dtUniqueChems.Rows(0).Item("maxyear")
            i = minyear
            Do While i <= maxyear
                'add min and max date for each year
                sql = "insert into clcDates ([Date]) select cast(" & i & " as nvarchar)+'/01/01'"
                queries.RunQuery(sql, Nothing)
                sql = "insert into clcDates ([Date]) select cast(" & i & " as nvarchar)+'/12/31'"
                queries.RunQuery(sql, Nothing)
                i += 1
            Loop

            Dim dr As DataRow
            sql = "select distinct [Date] from clcDates order by [Date]"
            queries.RunQuery(sql, dtUniqueChems)
            Dim BoundaryDates() As String
            Dim j As Long = 0
            ' The array is used 1-based and index 0 is never set, so after the loop j equals the
            ' number of distinct dates.
            ReDim BoundaryDates(dtUniqueChems.Rows.Count)
            For Each dr In dtUniqueChems.Rows
                j += 1
                BoundaryDates(j) = CDate(dr("Date")).ToString("yyyy/MM/dd")
            Next
            Dim i3 As Long
            ' Starting at 2 and stopping at j-1 gives every centre date both a previous and a next
            ' boundary. The first date therefore never starts an interval.
            For i3 = 2 To j - 1
                'at the start of the IDOF period are weekend days, add the start week date
                If DateDiff(DateInterval.Day, CDate(BoundaryDates(i3)), CDate(BoundaryDates(i3 + 1))) = 1 And DateDiff(DateInterval.Day, CDate(BoundaryDates(i3 - 1)), CDate(BoundaryDates(i3))) = 1 Then
                    sql = "insert into clcPhaseDateBreakdown (PhaseName,StartDate,EndDate) " & _
                       "select distinct PhaseName,'" & BoundaryDates(i3) & "','" & BoundaryDates(i3) & "' " & _
                       "from tblConstructionPhase where cast('" & BoundaryDates(i3) & "' as datetime) between PhaseStartDate and PhaseEndDate and PhaseEndDate is not null and PhaseStartDate is not null and coalesce(PhaseName,'')<>''"
                    queries.RunQuery(sql, Nothing)
                ElseIf DateDiff(DateInterval.Day, CDate(BoundaryDates(i3)), CDate(BoundaryDates(i3 + 1))) = 1 Then
                    'at the edge of the weekend no action is needed
                Else
                    ' The span from this boundary to the next becomes an interval for every named
                    ' phase that covers both ends. Example: a phase from 2023/03/10 to 2023/03/20
                    ' gives sorted dates 01/01, 03/09, 03/10, 03/20, 03/21, 12/31. Only 03/10 to
                    ' 03/20 matches the phase. 03/09 and 03/20 are skipped because their next date
                    ' is one day on, and 03/21 to 12/31 matches no phase.
                    sql = "insert into clcPhaseDateBreakdown (PhaseName,StartDate,EndDate) " & _
                       "select distinct PhaseName,'" & BoundaryDates(i3) & "','" & BoundaryDates(i3 + 1) & "' " & _
                       "from tblConstructionPhase where cast('" & BoundaryDates(i3) & "' as datetime) between PhaseStartDate and PhaseEndDate and cast('" & BoundaryDates(i3 + 1) & "' as datetime) between PhaseStartDate and PhaseEndDate and PhaseEndDate is not null and PhaseStartDate is not null and coalesce(PhaseName,'')<>''"
                    queries.RunQuery(sql, Nothing)
                End If
            Next
        End If

        ' One grouped insert runs per pollutant, summing detail rows per year, season, flag and
        ' interval across all phases active in that interval.
        For i = 1 To UBound(UniquePollutants)
            'add each pollutant for each unique calendar day
            If UniquePollutants(i) = "PM10" Then
                ' The PM10 total adds the PM10_EX and PM10_FUG columns, and coalesce turns a
                ' missing value into 0 instead of a null total. The left join keeps detail rows
                ' that match no interval, grouping them under null dates.
                sql = "insert into clcSumEmissionsForMax (Chemical,EmissionsYear,Season,MitigationFlag,StartDate,EndDate,EmissionRate) " & _
                    "select '" & Replace(UniquePollutants(i), "'", "''") & "',ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate,sum(coalesce([" & UniquePollutants(i) & "],0)) + sum(coalesce([PM10_EX],0)) + sum(coalesce([PM10_FUG],0)) as EmissionRate " & _
                    "from clcEmissionsDetail as ed left join clcPhaseDateBreakdown as db " & _
                    "on datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and db.PhaseName=ed.PhaseName " & _
                    "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                    "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql, Nothing)
            ElseIf UniquePollutants(i) = "PM2_5" Then
                ' The PM2_5 total adds the PM25_EX and PM25_FUG columns in the same way as PM10.
                sql = "insert into clcSumEmissionsForMax (Chemical,EmissionsYear,Season,MitigationFlag,StartDate,EndDate,EmissionRate) " & _
                    "select '" & Replace(UniquePollutants(i), "'", "''") & "',ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate,sum(coalesce([" & UniquePollutants(i) & "],0)) + sum(coalesce([PM25_EX],0)) + sum(coalesce([PM25_FUG],0)) as EmissionRate " & _
                    "from clcEmissionsDetail as ed left join clcPhaseDateBreakdown as db " & _
                    "on datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and db.PhaseName=ed.PhaseName " & _
                    "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                    "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql, Nothing)
            Else
                ' Other pollutants are summed from their own column alone. The column name comes
                ' straight from the pollutant list, so it must match a clcEmissionsDetail column.
                sql = "insert into clcSumEmissionsForMax (Chemical,EmissionsYear,Season,MitigationFlag,StartDate,EndDate,EmissionRate) " & _
                "select '" & Replace(UniquePollutants(i), "'", "''") & "',ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate,sum([" & UniquePollutants(i) & "]) as EmissionRate " & _
                "from clcEmissionsDetail as ed left join clcPhaseDateBreakdown as db " & _
                "on datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and db.PhaseName=ed.PhaseName " & _
                "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql, Nothing)
            End If
            ' The PM2_5 exhaust part is also stored under its own chemical name, so it gets its
            ' own maximum alongside the combined total.
            If UniquePollutants(i) = "PM2_5" Then
                sql = "insert into clcSumEmissionsForMax (Chemical,EmissionsYear,Season,MitigationFlag,StartDate,EndDate,EmissionRate) " & _
                "select '" & Replace("PM25_EX", "'", "''") & "',ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate,sum([PM25_EX]) as EmissionRate " & _
                "from clcEmissionsDetail as ed left join clcPhaseDateBreakdown as db " & _
                "on datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and db.PhaseName=ed.PhaseName " & _
                "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql, Nothing)
            End If
            ' The PM10 exhaust part is stored under its own chemical name in the same way.
            If UniquePollutants(i) = "PM10" Then
                sql = "insert into clcSumEmissionsForMax (Chemical,EmissionsYear,Season,MitigationFlag,StartDate,EndDate,EmissionRate) " & _
                "select '" & Replace("PM10_EX", "'", "''") & "',ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate,sum([PM10_EX]) as EmissionRate " & _
                "from clcEmissionsDetail as ed left join clcPhaseDateBreakdown as db " & _
                "on datepart(Year,db.StartDate) = ed.EmissionsYear and datepart(Year,db.EndDate) = ed.EmissionsYear and db.PhaseName=ed.PhaseName " & _
                "where ed.SubModuleID between 4 and 11 and ed.Season in('W','S') " & _
                "group by ed.EmissionsYear,ed.Season,coalesce(ed.MitigationFlag,''),db.StartDate,db.EndDate"
                queries.RunQuery(sql, Nothing)
            End If
        Next

        Dim drmax As DataRow
        ' Sorting EmissionRate descending within each chemical puts that chemical's highest
        ' interval sum first.
        sql = "select Chemical,EmissionsYear,Season,MitigationFlag,StartDate,EndDate,EmissionRate " & _
        "from clcSumEmissionsForMax " & _
        "order by EmissionsYear,MitigationFlag,Season,Chemical,EmissionRate desc"
        queries.RunQuery(sql, dtUniqueChems)
        Dim maxchem As String = ""
        Dim maxseason As String = ""
        sql = ""
        Dim valuesql As String = ""
        For Each drmax In dtUniqueChems.Rows
            ' A change in the year, flag and season key flushes the insert built so far and starts
            ' a new one. Each key becomes one clcEmissionsDetail row.
            If maxseason <> "" & drmax("EmissionsYear") & drmax("MitigationFlag") & drmax("Season") Then
                If sql <> "" Then
                    sql = sql & ") " & valuesql
                    queries.RunQuery(sql, Nothing)
                End If
                sql = "insert into clcEmissionsDetail (SubModuleID,LineID,PhaseName,Season,EmissionsYear,MitigationFlag"
                ' SubModuleID 99 with LineID 0 and an empty PhaseName marks the maximum row. An
                ' empty flag, written as '' by the coalesce above, is stored back as null.
                valuesql = "select 99,0,'','" & drmax("Season") & "'," & Val(drmax("EmissionsYear") & "") & "," & IIf(drmax("MitigationFlag") = "", "null", "'" & drmax("MitigationFlag") & "'")
                maxseason = "" & drmax("EmissionsYear") & drmax("MitigationFlag") & drmax("Season")
            End If
            ' Only the first row for each chemical within a key adds a column, and that row holds
            ' the maximum. Val turns a null rate into 0.
            If maxchem <> "" & drmax("EmissionsYear") & drmax("MitigationFlag") & drmax("Season") & drmax("Chemical") Then
                sql = sql & ",[" & drmax("Chemical") & "]"
                valuesql = valuesql & "," & Val(drmax("EmissionRate") & "")
                maxchem = "" & drmax("EmissionsYear") & drmax("MitigationFlag") & drmax("Season") & drmax("Chemical")
            End If
        Next drmax
        ' The last group has no following key change, so it is flushed here.
        If sql <> "" Then
            sql = sql & ") " & valuesql
            queries.RunQuery(sql, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' For every complete phase, writes one clcPhaseYearBreakdown row per calendar year it touches,
    ''' in PhaseNumber order.
    ''' </summary>
    Friend Sub BreakOutPhaseYears()
        Dim dtw As New DataTable
        Dim drw As DataRow
        Dim sql As String = "delete from clcPhaseYearBreakdown"
        queries.RunQuery(sql, Nothing)
        sql = "select PhaseName,PhaseStartDate,PhaseEndDate,NumDaysWeek from tblConstructionPhase order by PhaseNumber"
        queries.RunQuery(sql, dtw)
        For Each drw In dtw.Rows
            ' Phases missing a start date, end date or days-per-week value are skipped without a
            ' row.
            If (drw("PhaseStartDate") & "") <> "" And (drw("PhaseEndDate") & "") <> "" And (drw("NumDaysWeek") & "") <> "" Then
                Dim syear As Long = Year(CDate(drw("PhaseStartDate") & ""))
                Dim eyear As Long = Year(CDate(drw("PhaseEndDate") & ""))
                Dim i As Long
                For i = syear To eyear
                    ' NumDays and NumberOfDaysAnnual are both the working days in Jan 1 to Dec 31,
                    ' and summer is Apr 1 to Sep 30. Winter is written as two counts joined by
                    ' "+", so SQL adds Jan to Mar and Oct to Dec. StartDate is Jan 1 when the
                    ' phase began in an earlier year.
                    sql = "insert into clcPhaseYearBreakdown (PhaseName,EmissionsYear,StartDate,NumDays,NumberOfDaysAnnual,NumberOfDaysSummer,NumberOfDaysWinter) " & _
                      "select '" & Replace(drw("PhaseName"), "'", "''") & "'," & i & "," & IIf(DateDiff("d", i & "/01/01", CDate(drw("PhaseStartDate")).ToString("yyyy/MM/dd")) < 0, i & "/01/01", CDate(drw("PhaseStartDate")).ToString("yyyy/MM/dd")) & "," & _
                      GetDaysinRange(CDate(drw("PhaseStartDate")).ToString("yyyy/MM/dd"), CDate(drw("PhaseEndDate")).ToString("yyyy/MM/dd"), i & "/01/01", i & "/12/31", drw("NumDaysWeek")) & "," & _
                      GetDaysinRange(CDate(drw("PhaseStartDate")).ToString("yyyy/MM/dd"), CDate(drw("PhaseEndDate")).ToString("yyyy/MM/dd"), i & "/01/01", i & "/12/31", drw("NumDaysWeek")) & "," & _
                      GetDaysinRange(CDate(drw("PhaseStartDate")).ToString("yyyy/MM/dd"), CDate(drw("PhaseEndDate")).ToString("yyyy/MM/dd"), i & "/04/01", i & "/09/30", drw("NumDaysWeek")) & "," & _
                      GetDaysinRange(CDate(drw("PhaseStartDate")).ToString("yyyy/MM/dd"), CDate(drw("PhaseEndDate")).ToString("yyyy/MM/dd"), i & "/01/01", i & "/03/31", drw("NumDaysWeek")) & "+" & _
                      GetDaysinRange(CDate(drw("PhaseStartDate")).ToString("yyyy/MM/dd"), CDate(drw("PhaseEndDate")).ToString("yyyy/MM/dd"), i & "/10/01", i & "/12/31", drw("NumDaysWeek"))
                    queries.RunQuery(sql, Nothing)
                Next

            End If
        Next drw

    End Sub

    ''' <summary>
    ''' Returns how many counted days of the phase from startdate to enddate fall inside the range.
    ''' It subtracts the days before and after the range from the phase total instead of
    ''' intersecting dates directly.
    ''' </summary>
    Friend Function GetDaysinRange(ByVal startdate As String, ByVal enddate As String, ByVal rangestartdate As String, ByVal rangeenddate As String, ByVal numdaysweek As Long) As Long
        'this sub computes the number of the days, knowing all hours operate
        Dim str As String
        Dim dumpdt As New DataTable
        Dim numdays1 As Long
        Dim numdays2 As Long
        Dim numdaystot As Long
        Dim sql As String

        'num days before
        sql = "select"
        ' WeekdaySensitiveNumDaysCalcString is a SQL expression template, and its placeholders are
        ' replaced with literals, once per count.
        str = WeekdaySensitiveNumDaysCalcString
        str = Replace(str, "[PhaseStartDate]", "'" & startdate & "'")
        str = Replace(str, "[PhaseEndDate]", "'" & DateAdd("d", -1, CDate(rangestartdate)).ToString("yyyy/MM/dd") & "'")
        str = Replace(str, "[NumDaysWeek]", numdaysweek)
        sql = sql & " " & str & " as calcresult1"
        'num days after
        str = WeekdaySensitiveNumDaysCalcString
        str = Replace(str, "[PhaseStartDate]", "'" & DateAdd("d", 1, CDate(rangeenddate)).ToString("yyyy/MM/dd") & "'")
        str = Replace(str, "[PhaseEndDate]", "'" & enddate & "'")
        str = Replace(str, "[NumDaysWeek]", numdaysweek)
        sql = sql & "," & str & " as calcresult2"
        'total days
        str = WeekdaySensitiveNumDaysCalcString
        str = Replace(str, "[PhaseStartDate]", "'" & startdate & "'")
        str = Replace(str, "[PhaseEndDate]", "'" & enddate & "'")
        str = Replace(str, "[NumDaysWeek]", numdaysweek)
        sql = sql & "," & str & " as calcresult3"

        ' The one-row derived table makes the select return exactly one row holding all three
        ' results.
        sql = sql & " from (select 0 as junk) as q"
        queries.RunQuery(sql, dumpdt)
        numdays1 = dumpdt.Rows(0)("calcresult1")
        numdays2 = dumpdt.Rows(0)("calcresult2")
        numdaystot = dumpdt.Rows(0)("calcresult3")
        ' A count comes out negative when the phase starts after the range begins or ends before
        ' it ends, so it is treated as no days outside.
        If numdays1 < 0 Then numdays1 = 0
        If numdays2 < 0 Then numdays2 = 0
        ' If the days outside the range exceed the total, the phase misses the range and 0 is
        ' returned. Otherwise, say a total of 100 with 61 days before and 0 after returns 39.
        If numdays1 + numdays2 > numdaystot Then Return 0
        Return numdaystot - numdays1 - numdays2
    End Function
#End Region


End Class
