Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe

Partial Public Class clsCalculations

    Friend Sub ReTotalEmissions(ByVal SubModule As udtSubModuleInfo, ByVal PhaseName As String, ByVal Season As String)

        Dim ChemList() As String
        Dim ChemListAlias() As String
        Dim strChemList As String
        Dim strFilterNoPhase As String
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
        strFilterNoPhase = strWhere
        If PhaseFilter <> "" Then strWhere = strWhere & "and phasename=" & PhaseFilter & " "
        ' Mid from 5 drops the leading "and ", so "and submoduleid=3 and season=x " becomes "where
        ' (submoduleid=3 and season=x) ".
        If strWhere <> "" Then strWhere = "where (" & Mid(strWhere, 5) & ") "
        If strFilterNoPhase <> "" Then strFilterNoPhase = "where (" & Mid(strFilterNoPhase, 5) & ") "

        MyQuery = "delete from clcEmissionsByPhase " & strWhere
        queries.RunQuery(MyQuery)

        ' Grand total rows (SubModuleID 0) are always removed too, since they are rebuilt from all
        ' remaining rows. With no filter the whole table is cleared.
        MyQuery = "delete from clcEmissionsTotals " & IIf(strFilterNoPhase = "", "", strFilterNoPhase & "or SubModuleID=0")
        queries.RunQuery(MyQuery)

        GetFullChemList(ChemList, ChemListAlias)
        ' Element 0 of ChemList must be empty. With {"", "A", "B"}, Join gives "],[A],[B", Mid
        ' from 3 drops the leading "]," and the added "]" gives "[A],[B]".
        strChemList = Mid(Join(ChemList, "],["), 3) & "]"

        frmMain.ProgressBar1.Value += 1
        frmMain.lblWaitMessage.Text = "Totaling Emissions by Phase"
        frmMain.lblWaitMessage.Refresh()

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
                                    " from clcEmissionsByPhase " & strFilterNoPhase & _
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
            If strInList <> "" Then queries.RunQuery(strQuery)
            frmMain.ProgressBar1.Value += 1

            frmMain.lblWaitMessage.Text = "Calculating " & SubModule.SubModuleName & " Emissions"
            frmMain.lblWaitMessage.Refresh()

            CalculateTable(SubModule, PhaseFilter)

        End If

        frmMain.lblWaitMessage.Text = ""
        frmMain.lblWaitMessage.Refresh()
        Cursor.Current = Cursors.Arrow

    End Sub


    ' The eight road-dust factor columns of clcEmissionsScratchTable (lb/VMT), in the order of the
    ' factor expressions of DustRoad_Const and DustRoad_Op, which append "_EF" to each name: paved
    ' then unpaved, PM2.5 before PM10, the annual factor (reduced for wet days) before the daily
    ' one (NoPrecip).
    Private Const RoadDustFactors As String = "[PM25_Paved],[PM10_Paved],[PM25_PavedNoPrecip],[PM10_PavedNoPrecip],[PM25_Unpaved],[PM10_Unpaved],[PM25_UnpavedNoPrecip],[PM10_UnpavedNoPrecip]"

    ''' <summary>
    ''' Adds one submodule's rows to clcEmissionsDetail: unmitigated rows (MitigationFlag null) and
    ''' mitigated ones ('M'), annual ('A', tons/yr) and summer and winter ('S', 'W', lb/day).
    ''' PhaseFilter "0" means every phase, anything else a PhaseNumber. Vehicle exhaust (12) and
    ''' road dust (7, 14) have builders of their own; every other source follows PlainRuleCalcs.
    ''' </summary>
    Friend Sub CalculateTable(ByVal SubModule As udtSubModuleInfo, ByVal PhaseFilter As String)
        Dim ChemList() As String
        Dim Flag As String
        Dim Season As String
        Dim TripType As String
        Dim Pm As String
        Dim Part As String
        Dim Vmt As String
        Dim strQuery As String
        Dim dt As New DataTable
        Dim i As Long

        queries.GetActiveChemicalNames(SubModule, ChemList)

        Select Case SubModule.SubModuleID
            Case 12
                ' The report's trip summary fills clcEmissionsScratchTable with each land use's
                ' trips, VMT and mitigated VMT (VMTm); the builders read the trips and the VMT.
                reports.GetReportTripSummaryQueryString()
                For Each Flag In New String() {"", "M"}
                    ' The mitigated builders read the VMT columns, so the mitigated VMT go there.
                    If Flag = "M" Then queries.RunQuery("update clcEmissionsScratchTable set " & TripColumnList("{0}_VMT={0}_VMTm", ",", "WkDy", "SatDy", "SunDy"))
                    For i = 1 To UBound(ChemList)
                        Select Case UCase(ChemList(i))
                            Case "ROG", "TOG"
                                queries.RunQuery(If(Flag = "M", EmfactAnnualCalcsTOGROGMitigated(ChemList(i)), EmfactAnnualCalcsTOGROG(ChemList(i))))
                                For Each Season In New String() {"S", "W"}
                                    queries.RunQuery(If(Flag = "M", EmFactCalcsTOGROGMitigated(Season, ChemList(i)), EmFactCalcsTOGROG(Season, ChemList(i))))
                                Next
                            Case "PM10_FUG", "PM25_FUG", "CO2E"
                                ' Fugitive dust is road dust (submodule 14); the report works out CO2E.
                            Case Else
                                ' Particulate exhaust goes to PM10_EX and PM25_EX, whose factors the
                                ' builders read as PM10_IDLEX, PM25_IDLEX and so on.
                                Part = If(UCase(ChemList(i)) = "PM10", "PM10_EX", If(UCase(ChemList(i)) = "PM2_5", "PM25_EX", ChemList(i)))
                                queries.RunQuery(If(Flag = "M", EmfactAnnualCalcsMitigated(Part), EmfactAnnualCalcs(Part)))
                                For Each Season In New String() {"S", "W"}
                                    queries.RunQuery(If(Flag = "M", EmfactCalcsMitigated(Season, Part), EmfactCalcs(Season, Part)))
                                Next
                        End Select
                    Next
                Next

            Case 14
                ' Operational road dust: DustRoad_Op's factors (lb/VMT) for each vehicle-trip row,
                ' times that row's VMT; mitigated rows take the mitigated VMT.
                reports.GetReportTripSummaryQueryString()
                queries.RunQuery("select PrecipitationFrequency from tblProjectCharacteristics", dt)
                strQuery = "INSERT INTO clcEmissionsScratchTable (SubModuleID,LineID,LandUseSubType," & Replace(RoadDustFactors, "]", "_EF]") & ") " & _
                    "SELECT 14,d.LineID,d.VehicleTripsLandUseSubType" & DustRoad_Op(SubModule.DataTableName, If(dt.Rows.Count = 0, 0, Val(dt.Rows(0)("PrecipitationFrequency") & "")))
                queries.RunQuery(strQuery)
                For Each Flag In New String() {"", "M"}
                    Vmt = If(Flag = "M", "_VMTm", "_VMT")
                    For Each Season In New String() {"A", "S", "W"}
                        ' Annual VMT is (5 * weekday + Saturday + Sunday) * 52, as in the builders;
                        ' the daily VMT is that of the busiest day.
                        Part = String.Format(If(Season = "A", "((5*{0}+{1}+{2})*52)", "(case when {0}>={1} and {0}>={2} then {0} when {1}>={2} then {1} else {2} end)"), _
                            "(" & TripColumnList("v.{0}" & Vmt, "+", "WkDy") & ")", "(" & TripColumnList("v.{0}" & Vmt, "+", "SatDy") & ")", "(" & TripColumnList("v.{0}" & Vmt, "+", "SunDy") & ")")
                        strQuery = "INSERT INTO clcEmissionsDetail (SubModuleID,LineID,Season,LandUseSubType" & If(Flag = "M", ",MitigationFlag", "") & ",PM10_FUG,PM25_FUG) " & _
                            "SELECT 14,f.LineID,'" & Season & "',f.LandUseSubType" & If(Flag = "M", ",'M'", "")
                        For Each Pm In New String() {"PM10", "PM25"}
                            strQuery &= ",CAST(1 as float)*" & Part & "*(CAST(coalesce(r.RoadPercentPave,0) as float)/100*f." & Pm & "_Paved" & If(Season = "A", "", "NoPrecip") & "_EF" & _
                                "+(1-CAST(coalesce(r.RoadPercentPave,0) as float)/100)*f." & Pm & "_Unpaved" & If(Season = "A", "", "NoPrecip") & "_EF)" & If(Season = "A", "/2000", "")
                        Next
                        strQuery &= " FROM " & SubModule.DataTableName & " as r, clcEmissionsScratchTable as f " & _
                            "INNER JOIN clcEmissionsScratchTable as v ON v.SubModuleID=12 AND v.LineID=f.LineID WHERE f.SubModuleID=14"
                        queries.RunQuery(strQuery)
                    Next
                Next

            Case 7
                ' Construction road dust: DustRoad_Const's factors (lb/VMT) for each phase and year,
                ' times the phase's daily worker, vendor and hauling VMT. Mitigated rows clean the
                ' paved part by the dust mitigation page's percentage.
                queries.RunQuery("delete from clcEmissionsScratchTable")
                queries.RunQuery(DustRoad_Const(RoadDustFactors, 7, SubModule.DataTableName))
                For Each Flag In New String() {"", "M"}
                    For Each TripType In New String() {"Worker", "Vendor", "Hauling"}
                        For Each Season In New String() {"A", "S", "W"}
                            strQuery = "INSERT INTO clcEmissionsDetail (SubModuleID,LineID,PhaseName,EmissionsYear,Season,TripType" & If(Flag = "M", ",MitigationFlag", "") & ",PM10_FUG,PM25_FUG) " & _
                                "SELECT 7,s.LineID,s.PhaseName,s.EmissionsYear,'" & Season & "','" & TripType & "'" & If(Flag = "M", ",'M'", "")
                            For Each Pm In New String() {"PM10", "PM25"}
                                strQuery &= ",CAST(1 as float)*coalesce(t." & TripType & "TripNumber,0)*coalesce(t." & TripType & "TripLength,0)" & _
                                    "*(CAST(s." & TripType & "PercentPave as float)/100*s." & Pm & "_Paved" & If(Season = "A", "", "NoPrecip") & "_EF" & _
                                    If(Flag = "M", "*" & PercentReductions("CleanPavedRoadCheck:CleanPavedRoadPercentReduction"), "") & _
                                    "+(1-CAST(s." & TripType & "PercentPave as float)/100)*s." & Pm & "_Unpaved" & If(Season = "A", "", "NoPrecip") & "_EF)" & _
                                    If(Season = "A", "*z.NumberOfDaysAnnual/2000", "")
                            Next
                            strQuery &= " FROM clcEmissionsScratchTable as s INNER JOIN tblTripsAndVMT as t ON t.PhaseName=s.PhaseName " & _
                                "INNER JOIN clcPhaseYearBreakdown as z ON z.PhaseName=s.PhaseName AND z.EmissionsYear=s.EmissionsYear " & _
                                If(Flag = "M", "LEFT JOIN tblConstDustMitigation as m ON 1=1 ", "") & _
                                "WHERE s.SubModuleID=7" & If(Season = "S", " AND z.NumberOfDaysSummer>0", If(Season = "W", " AND z.NumberOfDaysWinter>0", ""))
                            queries.RunQuery(strQuery)
                        Next
                    Next
                Next

            Case 5
                ' The mitigated share of each equipment type (number mitigated of its total) is
                ' reduced by its oxidation-catalyst percent and by lkpConstEquipReduction's fractions
                ' for its tier and DPF level.
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "a.OffRoadEquipmentType", "a.OffRoadEquipmentUnitAmount*a.UsageHours*a.HorsePower*a.LoadFactor", ",EquipmentType", ",a.OffRoadEquipmentType", "", _
                    "(1-coalesce((select sum(CAST(m.NumberOfEquipmentMitigated as float)/nullif(m.TotalNumberOfEquipmentMitigated,0)" & _
                    "*(1-(1-CAST(coalesce(m.OxidationCatalyst,0) as float)/100)*(1-coalesce(t.FractionReduction,0))*(1-coalesce(d.FractionReduction,0)))) " & _
                    "FROM tblConstEquipMitigation as m LEFT JOIN lkpConstEquipReduction as t ON t.ListName='Tier' AND t.ListValue=m.Tier " & _
                    "LEFT JOIN lkpConstEquipReduction as d ON d.ListName='DPF' AND d.ListValue=m.DPF WHERE m.ConstMitigationEquipmentType=a.OffRoadEquipmentType),0))")
            Case 6
                ' Each trip type's vehicle class takes the chosen set's running-exhaust factor of each
                ' pollutant (PM10_RUNEX for PM10_EX, ROG_RUNEX for ROG), grams per mile as in lkpEMFAC,
                ' here in pounds.
                strQuery = "(select '" & SubModule.DataTableName & "' as EFSourceTable,VehicleClass as EFSourceType," & _
                    "replace(EmissionType,'_RUNEX',case when EmissionType like 'PM%' then '_EX' else '' end) as EFPollutant,EmissionFactor/453.592 as EmissionFactor FROM lkpConstEMFAC)"
                For Each TripType In New String() {"Worker", "Vendor", "Hauling"}
                    PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "a." & TripType & "VehicleClass", "a." & TripType & "TripNumber*a." & TripType & "TripLength", ",TripType", ",'" & TripType & "'", "", "1", False, "", strQuery)
                Next
            Case 8, 9
                ' Mitigation reduces only the fugitive dust; {0} is PM10 or PM25.
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, If(SubModule.SubModuleID = 8, "'Grading'", "'Demolition'"), If(SubModule.SubModuleID = 8, "a.AcresOfGrading", "a.DemolitionUnitAmount"), "", "", "tblConstDustMitigation", _
                    PercentReductions("SoilStabilizerCheck:SoilStabilizer{0}PercentReduction,ReplaceGroundCoverCheck:ReplaceGroundCover{0}PercentReduction,WaterExposedAreaCheck:WaterExposedArea{0}PercentReduction"), True)
            Case 10
                For Each Part In New String() {"Residential_Interior", "Residential_Exterior", "Nonresidential_Interior", "Nonresidential_Exterior"}
                    PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'" & Part & "'", "a.ConstArea_" & Part, "", "", "", "1", True)
                Next
            Case 15
                ' "No Hearths" and "Only Natural Gas Hearths" leave no wood burning.
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'Woodstoves'", "a.NumberWoodstoves", ",LandUseSubType", ",a.WoodstovesLandUseSubType", "tblAreaMitigation", _
                    "case when m.NoHearthCheck=1 or m.HearthOnlyNaturalGasHearthCheck=1 then 0 else 1 end")
            Case 16
                For Each Part In New String() {"Gas", "Wood"}
                    PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'" & Part & "Fireplaces'", "a.Number" & Part & "Fireplaces", ",LandUseSubType", ",a.FireplacesLandUseSubType", "tblAreaMitigation", _
                        "case when m.NoHearthCheck=1" & If(Part = "Wood", " or m.HearthOnlyNaturalGasHearthCheck=1", "") & " then 0 else 1 end")
                Next
            Case 17
                ' Consumer products per square foot of every land use.
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'ConsumerProducts'", "y.LandUseSquareFeet", ",LandUseSubType", ",y.LandUseSubType", "", "1", False, "INNER JOIN tblLandUse as y ON 1=1 ")
            Case 18
                ' Square feet repainted a year. A low-VOC paint's g/L replaces the part's own g/L
                ' (Area_EF_) in the mitigated rows.
                For Each Part In New String() {"Residential_Interior", "Residential_Exterior", "Nonresidential_Interior", "Nonresidential_Exterior"}
                    PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'" & Part & "'", "a.Area_" & Part & "*CAST(a.ReapplicationRatePercent as float)/100", "", "", "tblAreaMitigation", _
                        "case when m.UseLowVOCPaint" & Replace(Part, "_", "") & "Check=1 then coalesce(CAST(m.UseLowVOCPaint" & Replace(Part, "_", "") & "Value as float)/nullif(a.Area_EF_" & Part & ",0),1) else 1 end")
                Next
            Case 19
                ' Acre-days a year of each land use's lot, for each kind of equipment.
                For Each Part In New String() {"Lawnmower", "Leafblower", "Chainsaw"}
                    PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'" & Part & "'", "a.NumberSummerDays*y.LotAcreage", ",LandUseSubType", ",y.LandUseSubType", "tblAreaMitigation", _
                        PercentReductions("Landscape" & Part & "Check:Landscape" & Part & "PercentElectric"), False, "INNER JOIN tblLandUse as y ON 1=1 ")
                Next
            Case 20
                ' The use rates are per unit of the land use's size.
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'Electricity'", "a.ElectricityUseRate*y.LandUseUnitAmount", ",LandUseSubType,EnergyUseType,ElectricityUse,NaturalGasUse", _
                    ",a.EnergyUseLandUseSubType,'Electricity',a.ElectricityUseRate*y.LandUseUnitAmount,a.NaturalGasUseRate*y.LandUseUnitAmount", "tblEnergyMitigation", _
                    PercentReductions("ExceedTitle24Check:ExceedTitle24CheckPercentImprovement,InstallHighEfficiencyLightingCheck:InstallHighEfficiencyLightingPercentEnergyReduction,PercentOfElectricityUseGeneratedCheck:PercentOfElectricityUseGenerated"), _
                    False, "INNER JOIN tblLandUse as y ON y.LandUseSubType=a.EnergyUseLandUseSubType ")
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'NaturalGas'", "a.NaturalGasUseRate*y.LandUseUnitAmount", ",LandUseSubType,EnergyUseType,ElectricityUse,NaturalGasUse", _
                    ",a.EnergyUseLandUseSubType,'NaturalGas',a.ElectricityUseRate*y.LandUseUnitAmount,a.NaturalGasUseRate*y.LandUseUnitAmount", "tblEnergyMitigation", _
                    PercentReductions("ExceedTitle24Check:ExceedTitle24CheckPercentImprovement"), False, "INNER JOIN tblLandUse as y ON y.LandUseSubType=a.EnergyUseLandUseSubType ")
            Case 21
                ' Each water row names its use, indoor or outdoor, in EnergyUseType, as energy rows
                ' name theirs; the percent reduction summary splits the two by it.
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'Indoor'", "a.IndoorWaterUseRate", ",LandUseSubType,EnergyUseType,IndoorWaterUse,OutdoorWaterUse", ",a.WaterLandUseSubType,'Indoor',a.IndoorWaterUseRate,a.OutdoorWaterUseRate", "tblWaterMitigation", _
                    PercentReductions("ApplyWaterConservationStrategyCheck:ApplyWaterConservationStrategyPercentReductionIndoor,UseReclaimedWaterCheck:PercentIndoorReclaimedWaterUse,UseGreyWaterCheck:PercentIndoorGreyWaterUse," & _
                        "InstallLowFlowBathroomFaucetCheck:PercentReductionInFlowBathroomFaucet,InstallLowFlowKitchenFaucetCheck:PercentReductionInFlowKitchenFaucet,InstallLowFlowToiletCheck:PercentReductionInFlowToilet,InstallLowFlowShowerCheck:PercentReductionInFlowShower"))
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'Outdoor'", "a.OutdoorWaterUseRate", ",LandUseSubType,EnergyUseType,IndoorWaterUse,OutdoorWaterUse", ",a.WaterLandUseSubType,'Outdoor',a.IndoorWaterUseRate,a.OutdoorWaterUseRate", "tblWaterMitigation", _
                    PercentReductions("ApplyWaterConservationStrategyCheck:ApplyWaterConservationStrategyPercentReductionOutdoor,UseReclaimedWaterCheck:PercentOutdoorReclaimedWaterUse,UseGreyWaterCheck:PercentOutdoorGreyWaterUse," & _
                        "TurfReductionCheck:TurfReductionPercentReduction,UseWaterEfficientIrrigationSystemCheck:UseWaterEfficientIrrigationSystemPercentReduction"))
            Case 22
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "'SolidWaste'", "a.SolidWasteGenerationRate", ",LandUseSubType,SolidWasteGenerationRate", ",a.SolidWasteLandUseSubType,a.SolidWasteGenerationRate", "tblWasteMitigation", _
                    PercentReductions("InstituteRecyclingAndCompostingServicesCheck:InstituteRecyclingAndCompostingServicesWastePercentReduction"))
            Case 23
                ' Vegetation is a one-time change in tons, with no mitigated rows: the report keys
                ' both flags of section 10 alike.
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "a.VegetationLandUseType", "(a.AcresBegin-a.AcresEnd)", ",VegetationLandUseSubType,AcresBegin,AcresEnd", ",a.VegetationLandUseSubType,a.AcresBegin,a.AcresEnd", "", "")
            Case 24
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "a.BroadSpeciesClass", "a.NumberOfNewTrees", ",BroadSpeciesClass,NumberOfNewTrees", ",a.BroadSpeciesClass,a.NumberOfNewTrees", "", "")
            Case 34
                PlainRuleCalcs(SubModule, PhaseFilter, ChemList, "a.OperOffRoadEquipmentType", "a.OperOffRoadEquipmentNumber*a.OperHoursPerDay*a.OperDaysPerYear*a.OperHorsePower*a.OperLoadFactor", ",EquipmentType", ",a.OperOffRoadEquipmentType", "", "1")
        End Select

    End Sub

    ''' <summary>
    ''' The plain rule for the sources that have no formula of their own: each row of the
    ''' submodule's table (alias a) gives an activity (ActivityExpr) and a type (TypeExpr), and
    ''' each pollutant that Factors (lkpSampleEmissionFactors, or a query with its columns) lists
    ''' for the table and type adds a row of activity times EmissionFactor (lb per unit of
    ''' activity); a row with no activity adds none.
    ''' - Construction (4 to 11): the activity is per work day, or with PerPhase a phase total
    '''   spread evenly over the phase's NumDays. Each clcPhaseYearBreakdown year of the phase gives
    '''   an annual row over that year's work days in tons, and a summer and a winter row in lb/day
    '''   when the year has work days in that season.
    ''' - Operational: the activity is per year; annual rows in tons/yr, summer and winter rows a
    '''   365th of it in lb/day, all in the project's OperationalYear.
    ''' Mitigated rows multiply by Reduction (over alias m, the row of MitigationTable); "1" makes
    ''' them equal to the unmitigated rows and "" leaves them out, along with the daily rows.
    ''' </summary>
    Private Sub PlainRuleCalcs(ByVal SubModule As udtSubModuleInfo, ByVal PhaseFilter As String, ByVal ChemList() As String, ByVal TypeExpr As String, ByVal ActivityExpr As String, _
                               ByVal DescColumns As String, ByVal DescValues As String, ByVal MitigationTable As String, ByVal Reduction As String, _
                               Optional ByVal PerPhase As Boolean = False, Optional ByVal ExtraJoin As String = "", Optional ByVal Factors As String = "lkpSampleEmissionFactors")
        Dim Construction As Boolean = SubModule.SubModuleID >= 4 And SubModule.SubModuleID <= 11
        Dim TableName As String = Replace(SubModule.DataTableName, "'", "''")
        Dim dtFactors As New DataTable
        Dim Chems As New List(Of String)
        Dim Chem As String
        Dim Flag As String
        Dim Season As String
        Dim strQuery As String
        Dim i As Long

        ' The selected pollutants, each with its exhaust column for PM10 and PM2.5, that the lookup
        ' has factors for.
        queries.RunQuery("select distinct EFPollutant from " & Factors & " as f where EFSourceTable='" & TableName & "'", dtFactors)
        For i = 1 To UBound(ChemList)
            For Each Chem In New String() {ChemList(i), If(UCase(ChemList(i)) = "PM10", "PM10_EX", If(UCase(ChemList(i)) = "PM2_5", "PM25_EX", ""))}
                For Each dr As DataRow In dtFactors.Rows
                    If Chem <> "" AndAlso StrComp(dr("EFPollutant") & "", Chem, CompareMethod.Text) = 0 Then Chems.Add(Chem)
                Next
            Next
        Next

        For Each Chem In Chems
            For Each Flag In New String() {"", "M"}
                If Flag = "M" And Reduction = "" Then Exit For
                For Each Season In New String() {"A", "S", "W"}
                    If Season <> "A" And Reduction = "" Then Exit For
                    strQuery = "INSERT INTO clcEmissionsDetail (SubModuleID,LineID,Season" & If(Flag = "M", ",MitigationFlag", "") & If(Construction, ",PhaseName", "") & ",EmissionsYear" & DescColumns & ",[" & Chem & "]) " & _
                        "SELECT " & SubModule.SubModuleID & "," & If(SubModule.HasLineID, "a.LineID", "0") & ",'" & Season & "'" & If(Flag = "M", ",'M'", "") & _
                        If(Construction, ",a.PhaseName,z.EmissionsYear", ",c.OperationalYear") & DescValues & _
                        ",CAST(1 as float)*(" & ActivityExpr & ")" & If(PerPhase, "/nullif(p.NumDays,0)", "") & "*f.EmissionFactor" & _
                        If(Construction, If(Season = "A", "*z.NumberOfDaysAnnual/2000", ""), If(Season = "A", "/2000", "/365"))
                    ' A Reduction with {0} applies to fugitive dust only, with PM10 or PM25 in its field names.
                    If Flag = "M" And Reduction <> "1" Then
                        If InStr(Reduction, "{0}") = 0 Then
                            strQuery &= "*" & Reduction
                        ElseIf UCase(Chem) = "PM10_FUG" Or UCase(Chem) = "PM25_FUG" Then
                            strQuery &= "*" & String.Format(Reduction, Left(Chem, 4))
                        End If
                    End If
                    strQuery &= " FROM " & SubModule.DataTableName & " as a " & ExtraJoin & _
                        "INNER JOIN " & Factors & " as f ON f.EFSourceTable='" & TableName & "' AND f.EFSourceType=" & TypeExpr & " AND f.EFPollutant='" & Chem & "' " & _
                        If(Construction, "INNER JOIN clcPhaseYearBreakdown as z ON z.PhaseName=a.PhaseName ", "LEFT JOIN tblProjectCharacteristics as c ON 1=1 ") & _
                        If(PerPhase, "INNER JOIN tblConstructionPhase as p ON p.PhaseName=a.PhaseName ", "") & _
                        If(Flag = "M" And MitigationTable <> "", "LEFT JOIN " & MitigationTable & " as m ON 1=1 ", "") & _
                        "WHERE (" & ActivityExpr & ")<>0" & If(Construction And Season = "S", " AND z.NumberOfDaysSummer>0", "") & If(Construction And Season = "W", " AND z.NumberOfDaysWinter>0", "") & _
                        If(Construction And PhaseFilter <> "0", " AND a.PhaseName in(select PhaseName from tblConstructionPhase where PhaseNumber=" & Val(PhaseFilter) & ")", "")
                    queries.RunQuery(strQuery)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' The product of (1 - percent/100) over the checked measures of the mitigation row (alias
    ''' m), given as "CheckField:PercentField" pairs separated by commas.
    ''' </summary>
    Private Shared Function PercentReductions(ByVal pairs As String) As String
        Dim retvalue As String = "1"
        For Each pair As String In Split(pairs, ",")
            retvalue &= "*(1-case when m." & Split(pair, ":")(0) & "=1 then CAST(coalesce(m." & Split(pair, ":")(1) & ",0) as float)/100 else 0 end)"
        Next
        Return retvalue
    End Function

    ''' <summary>
    ''' Joins template, with {0} replaced by each trip column prefix (WkDy_HW … SunDy_CNW) of the
    ''' given days, using separator.
    ''' </summary>
    Private Shared Function TripColumnList(ByVal template As String, ByVal separator As String, ByVal ParamArray days() As String) As String
        Dim items As New List(Of String)
        For Each d As String In days
            For Each p As String In New String() {"HW", "HS", "HO", "CC", "CW", "CNW"}
                items.Add(String.Format(template, d & "_" & p))
            Next
        Next
        Return String.Join(separator, items)
    End Function
End Class
