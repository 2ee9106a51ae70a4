Imports Microsoft.Reporting.WinForms

Public Class ReportTests
    Implements IDisposable

    Private Shared ReadOnly ProjectTables As String() = {"tblLandUse", "tblVehicleTrips", "clcEmissionsDetail", "tblLandUseMitigation", "tblCommuteMitigation", "tblConstEquipMitigation", "tblWater"}

    ' One land use of 10 units with its trips, and the mobile rows a recalculation leaves in
    ' clcEmissionsDetail (annual NOx 1.25 + 0.5 unmitigated, 1.0 mitigated). The shipped layouts go
    ' to the data folder, as the build puts them beside the program.
    Private Sub SmallProject()
        Dim folder As String = TestDatabase.Open()
        For Each file As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.rdlc")
            IO.File.Copy(file, IO.Path.Combine(folder, IO.Path.GetFileName(file)), True)
        Next
        ClearProject()
        queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSquareFeet) values (1, 'Residential', 'Single Family Housing', 10, 18000)")
        queries.RunQuery("insert into tblVehicleTrips (LineID, VehicleTripsLandUseSubType, WD_TR, ST_TR, SU_TR, HW_TL, HS_TL, HO_TL, HW_TTP, HS_TTP, HO_TTP, PR_TP, DV_TP, PB_TP) values (1, 'Single Family Housing', 9, 9, 8, 10, 5, 7, 40, 20, 40, 86, 11, 3)")
        For Each row In {"12, null, 1.25", "13, null, 0.5", "12, 'M', 1.0"}
            queries.RunQuery("insert into clcEmissionsDetail (SubModuleID, MitigationFlag, NOx, Season, LandUseSubType) select " & row & ", 'A', 'Single Family Housing'")
        Next
    End Sub

    ' The shared database is left without this project for the other tests.
    Public Sub ClearProject() Implements IDisposable.Dispose
        For Each table In ProjectTables
            queries.RunQuery("delete from " & table)
        Next
    End Sub

    ' Opens the report as Run Report does, answering any message box; returns its local report.
    Private Shared Function RunReport(reportType As String) As LocalReport
        gReportType = reportType
        gSeason = "A"
        Dim report As New frmReport
        TestDatabase.Answering(Of Boolean)(Nothing, Function()
                                                         report.Show()
                                                         Return True
                                                     End Function)
        report.Dispose()
        Assert.Empty(TestDatabase.Messages)
        Return report.rptReport.LocalReport
    End Function

    Private Shared Function Source(report As LocalReport, name As String) As DataTable
        Return report.DataSources.Single(Function(s) s.Name = "CalEEModDataSet_" & name).Value
    End Function

    <Fact>
    Public Sub ReportTablesHoldTheProjectTotals()
        SmallProject()
        queries.RunQuery("insert into tblLandUseMitigation (Mode) values (0)") ' the page's constants, no project setting chosen
        queries.RunQuery("insert into tblWater (LineID, WaterLandUseSubType, IndoorWaterUseRate, OutdoorWaterUseRate) values (1, 'Single Family Housing', 1000000, 2000000)")
        calcs.CalculateTable(gSubModule(21), "0")
        Dim report As LocalReport = RunReport("NM")

        ' 10 units * 9 trips a weekday; VMT per trip (40*(86*10+11*10/4+3*0.1) + 20*(86*5+11*5/4+0.3)
        ' + 40*(86*7+11*7/4+0.3))/10000 = 6.9255; a year is 5 weekdays, a Saturday (9 trips) and a
        ' Sunday (8), 52 times.
        Dim trips As DataRow = Source(report, "rptTripSummary").Rows(0)
        Assert.Equal(90.0, CDbl(trips("WkDy_Trip")), 6)
        Assert.Equal((5 * 90 + 90 + 80) * 6.9255 * 52, CDbl(trips("AnnualVmt")), 6)
        Assert.Equal(CDbl(trips("AnnualVmt")), CDbl(trips("AnnualVmtMitigated")), 6)

        Dim emissions As DataTable = Source(report, "rptReportGenericEmissions")
        Assert.Equal(1.75, CDbl(emissions.Select("FilteringInfo = '22A ' and RowDescription = 'Mobile'").Single()("NOX")), 6)
        Assert.Equal(1.0, CDbl(emissions.Select("FilteringInfo = '22AM' and RowDescription = 'Mobile'").Single()("NOX")), 6)
        Assert.Equal((1 - 1.0 / 1.75) * 100, CDbl(emissions.Select("FilteringInfo = '22PR'").Single()("NOX")), 6)
        Assert.Equal(1.75, CDbl(emissions.Select("FilteringInfo = '40A' and RowDescription = 'Unmitigated'").Single()("NOX")), 6)
        ' Indoor and outdoor water each have their own reduction row: a million and two million
        ' gallons, in metric tons to four places.
        Assert.Equal(1000000 * 0.00000375 / 2000 * 0.90718474, CDbl(emissions.Select("FilteringInfo = '192A '").Single()("CH4")), 4)
        Assert.Equal(2000000 * 0.00000125 / 2000 * 0.90718474, CDbl(emissions.Select("FilteringInfo = '193A '").Single()("CH4")), 4)
    End Sub

    <Fact>
    Public Sub MitigationReportParametersCarryTheEnteredReductions()
        SmallProject()
        ' 15.2 dwelling units an acre; telecommuting 2 + 1 + 3 percent.
        queries.RunQuery("insert into tblLandUseMitigation (ProjectSetting, IncreaseDensityCheck, IncreaseDensityDUPerAcre) values ('Urban', 1, 15.2)")
        queries.RunQuery("insert into tblCommuteMitigation (EncourageTelecommutingCheck, EncourageTelecommutingPercentEmployee9_80PR, EncourageTelecommutingPercentEmployee4_40PR, EncourageTelecommutingPercentEmployee1_5daysPR) values (1, 2, 1, 3)")
        ' Cleaner engines with no particulate filter.
        queries.RunQuery("insert into tblConstEquipMitigation (LineID, ConstMitigationEquipmentType, Tier) values (1, 'Graders', 'Tier 3')")
        Dim report As LocalReport = RunReport("M")

        Dim parameter = Function(name As String) CDbl(report.Parameters.Single(Function(p) p.Name = name).Value)
        Assert.Equal(0.07 * (15.2 - 7.6) / 7.6, parameter("pIncreaseDensityFractionReduction"), 9)
        Assert.Equal(0.01 * 0.07, parameter("pLandUseTotalFractionReduction"), 9)
        Assert.Equal(6.0, parameter("pEncourageTelecommutingPercentReduction"), 9)
        Assert.Equal(0.06, parameter("pCommuteVMTReduction"), 9)
        Assert.Equal(1 - (1 - 0.0007) * (1 - 0.06), parameter("pTotalVMTReduction"), 9)
        Dim measures = Source(report, "rptComments").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Comment")))
        Assert.Contains("Use Cleaner Engines for Construction Equipment", measures)
        Assert.DoesNotContain("Use DPF for Construction Equipment", measures)
    End Sub
End Class
