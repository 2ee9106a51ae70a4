Public Class clsReporting
    'current reporting needs
    'construction phase
    'offroad equipment
    'trips and vmt
    'demolition
    'project characteristics
    'land use
    'comments

    'calcs
    'trip summary


    Friend Sub ClearAllReportTables()
        ' Empties every report table before a reload. The loads below only INSERT, so without this
        ' step a second LoadAllReportTables run would append a second copy of every report row.
        ' Table names come from information_schema at run time, so no list has to be kept in step
        ' with the schema.
        Dim results As New DataTable
        ' The pattern matches any table whose name begins with rpt, so a new report table is
        ' cleared here with no code change as long as its name keeps that prefix.
        Dim querystring As String = "select table_name from information_schema.tables where table_name like 'rpt%'"
        queries.RunQuery(querystring, results)
        For Each row As DataRow In results.Rows
            ' Each matched table gets an unconditional delete of all its rows; the deletes run one
            ' table at a time in the order information_schema returns them.
            querystring = "delete from " & row("table_name")
            queries.RunQuery(querystring)
        Next
    End Sub

    ''' <summary>
    ''' Builds and runs every report insert in a fixed order; call it after ClearAllReportTables,
    ''' because nothing here deletes old rows. Index 0 of the query array is never used: siz is
    ''' raised before each assignment, so the first query lands at 1 and both run loops go from 1 to
    ''' UBound.
    ''' </summary>
    Friend Sub LoadAllReportTables()

        Dim i As Long
        ' Filled through ByRef by GetChemTotalsString with the bracketed pollutant column list,
        ' for example ',[NOX],[CO]'. It has to exist before any emission builder is called, since
        ' each one appends it to its INSERT column list.
        Dim insertChemString As String

        ' Computed once and shared by all five emission-style builders, so every report section
        ' gets the same pollutant columns in the same order. 'D5' is passed through as the display
        ' format for queries.FormatForSQLQuery.
        Dim chemTotalsString As String = GetChemTotalsString(insertChemString, "D5")

        ' Sized for indices 0 to 17; only 1 to 15 are filled. The ReDim Preserve after the last
        ' builder trims the array to siz, so the run loop meets no empty trailing entries.
        Dim querystring(17) As String
        Dim siz As Long = 0

        'Reports Tables
        siz += 1
        querystring(siz) = Me.GetReportConstructionPhaseQueryString

        siz += 1
        querystring(siz) = Me.GetReportOffRoadEquipmentQueryString

        siz += 1
        querystring(siz) = Me.GetReportTripsAndVMTQueryString

        siz += 1
        querystring(siz) = Me.GetReportDemolitionQueryString

        siz += 1
        querystring(siz) = Me.GetReportProjectCharacetristicsQueryString

        siz += 1
        querystring(siz) = Me.GetReportLandUseQueryString

        siz += 1
        querystring(siz) = Me.GetReportCommentsQueryString

        siz += 1
        ' Calling this builder already runs SQL: it recomputes the mitigation fractions, sets the
        ' global reduction values and refills clcEmissionsScratchTable. The INSERT it returns
        ' reads that scratch table and runs only later, in the loop below, after the seven inserts
        ' before it in the array.
        querystring(siz) = Me.GetReportTripSummaryQueryString

        siz += 1
        querystring(siz) = Me.GetReportTripTypeQueryString

        siz += 1
        ' All three parts insert into rptReportGenericEmissions and cover different report
        ' sections. Each reads clcEmissionsDetail, which nothing in this class writes, so that
        ' table must already hold the calculated emissions.
        querystring(siz) = Me.GetReportEmissionsQueryStringPart1(chemTotalsString, insertChemString)
        siz += 1
        querystring(siz) = Me.GetReportEmissionsQueryStringPart2(chemTotalsString, insertChemString)
        siz += 1
        querystring(siz) = Me.GetReportEmissionsQueryStringPart3(chemTotalsString, insertChemString)

        siz += 1
        ' The last three builders also write into rptReportGenericEmissions, using three-digit
        ' section numbers in FilteringInfo so their rows stay apart from the two-digit sections of
        ' the three parts above.
        querystring(siz) = Me.GetOffRoadEquipmentMitigation(chemTotalsString, insertChemString)

        siz += 1
        querystring(siz) = Me.GetConstructionMitigationSummary(chemTotalsString, insertChemString)

        siz += 1
        querystring(siz) = Me.GetOperationalSummary(chemTotalsString, insertChemString)

        'execute report table queries
        ReDim Preserve querystring(siz)
        For i = 1 To UBound(querystring)
            queries.RunQuery(querystring(i))
        Next

        'get the mitgation comments querystrings and execute it
        Call GetMitigationSettingsQueryStrings(querystring)

        ' The same array is reused: GetMitigationSettingsQueryStrings ReDims it without Preserve,
        ' dropping the fifteen inserts already run, and fills indices 1 to 60. This loop then adds
        ' the mitigation rows to rptComments after the plain comment rows inserted earlier.
        For i = 1 To UBound(querystring)
            queries.RunQuery(querystring(i))
        Next

    End Sub


    ''' <summary>
    ''' Copies construction phase rows column for column into rptConstructionPhase. The INSERT
    ''' column list and the SELECT list are matched by position, so any added column has to go into
    ''' both lists at the same place.
    ''' </summary>
    Friend Function GetReportConstructionPhaseQueryString() As String
        GetReportConstructionPhaseQueryString = "INSERT INTO rptConstructionPhase " & _
        "(PhaseNumber, PhaseName, PhaseType, PhaseStartDate, PhaseEndDate, NumDaysWeek, NumDays, DCY, PhaseDescription ) " & _
        "SELECT PhaseNumber, PhaseName, PhaseType, PhaseStartDate, PhaseEndDate, NumDaysWeek, NumDays, DCY, PhaseDescription " & _
        "FROM tblConstructionPhase"
    End Function

    ''' <summary>
    ''' One-to-one copy of the off-road equipment rows; the phase name travels with each row so the
    ''' report can group equipment by phase.
    ''' </summary>
    Friend Function GetReportOffRoadEquipmentQueryString() As String
        GetReportOffRoadEquipmentQueryString = "INSERT INTO rptOffRoadEquipment " & _
        "(PhaseName, OffRoadEquipmentType, OffRoadEquipmentUnitAmount, UsageHours, HorsePower, LoadFactor ) " & _
        "SELECT PhaseName, OffRoadEquipmentType, OffRoadEquipmentUnitAmount, UsageHours, HorsePower, LoadFactor " & _
        "FROM tblOffRoadEquipment"
    End Function

    ''' <summary>
    ''' One-to-one copy of per-phase trip counts, trip lengths and vehicle classes for worker,
    ''' vendor and hauling trips.
    ''' </summary>
    Friend Function GetReportTripsAndVMTQueryString() As String
        GetReportTripsAndVMTQueryString = "INSERT INTO rptTripsAndVMT " & _
        "(PhaseName, OffRoadEquipmentCount, WorkerTripNumber, VendorTripNumber, HaulingTripNumber, WorkerTripLength, VendorTripLength, HaulingTripLength, WorkerVehicleClass, VendorVehicleClass, HaulingVehicleClass ) " & _
        "SELECT PhaseName, OffRoadEquipmentCount, WorkerTripNumber, VendorTripNumber, HaulingTripNumber, WorkerTripLength, VendorTripLength, HaulingTripLength, WorkerVehicleClass, VendorVehicleClass, HaulingVehicleClass " & _
        "FROM tblTripsAndVMT"
    End Function

    ''' <summary>
    ''' One-to-one copy of demolition amounts per phase.
    ''' </summary>
    Friend Function GetReportDemolitionQueryString() As String
        GetReportDemolitionQueryString = "INSERT INTO rptDemolition " & _
        "(PhaseName, DemolitionSizeMetric, DemolitionUnitAmount ) " & _
        "SELECT PhaseName, DemolitionSizeMetric, DemolitionUnitAmount " & _
        "FROM tblDemolition"
    End Function

    ''' <summary>
    ''' Copies the project characteristics into rptReportMain with three renames: LocationType is
    ''' filled from lkpLocation.DisplayName, Precipitation from PrecipitationFrequency, and
    ''' Urbanization from UrbanizationLevel. The LEFT JOIN keeps the project row when no lkpLocation
    ''' row has a LocationScope equal to its LocationType; the report column is then null.
    ''' </summary>
    Friend Function GetReportProjectCharacetristicsQueryString() As String
        GetReportProjectCharacetristicsQueryString = "INSERT INTO rptReportMain " & _
        "(ProjectName, LocationType, Location, WindSpeed, Precipitation, ClimateZone, Urbanization, UtilityCompany, OperationalYear, CO2IntensityFactor, CH4IntensityFactor, N2OIntensityFactor, UsingHistoricalEnergyUseData) " & _
        "SELECT ProjectName, DisplayName, Location, WindSpeed, PrecipitationFrequency, ClimateZone, UrbanizationLevel, UtilityCompany, OperationalYear, CO2IntensityFactor, CH4IntensityFactor, N2OIntensityFactor, UsingHistoricalEnergyUseData " & _
        "FROM tblProjectCharacteristics LEFT JOIN lkpLocation ON LocationScope = LocationType"
    End Function

    ''' <summary>
    ''' One-to-one copy of land use rows, including the derived square footage and population
    ''' columns.
    ''' </summary>
    Friend Function GetReportLandUseQueryString() As String
        GetReportLandUseQueryString = "INSERT INTO rptLandUse " & _
        "(LandUseSubType, LandUseUnitAmount, LandUseSizeMetric, LotAcreage, LandUseSquareFeet, Population  ) " & _
        "SELECT LandUseSubType, LandUseUnitAmount, LandUseSizeMetric, LotAcreage, LandUseSquareFeet, Population " & _
        "FROM tblLandUse"
    End Function

    ''' <summary>
    ''' Writes each remark as a comment row keyed for sorting. CommentInfo is 'Comment', then
    ''' SubModuleID padded to two digits, then PhaseNumber padded to four digits, then the season.
    ''' For example SubModuleID 5, phase 3 and season 'A' give 'Comment050003A'. A remark that
    ''' matches no phase has a null PhaseNumber, which becomes '' and pads to '0000'.
    ''' </summary>
    Friend Function GetReportCommentsQueryString() As String
        ' The comment text is the submodule name, ' - ', and the remark. The INNER JOIN on
        ' syssubmodule drops remarks whose SubModuleID has no submodule row, while the LEFT JOIN
        ' on phase name keeps remarks that belong to no construction phase.
        GetReportCommentsQueryString = "INSERT INTO rptComments " & _
        "(CommentInfo,Comment)" & _
        "SELECT 'Comment' + substring('00' + cast(x.SubModuleID as nvarchar),len('00' + cast(x.SubModuleID as nvarchar))-1,2) + substring('0000' + coalesce(cast(PhaseNumber as nvarchar),''),len('0000' + coalesce(cast(PhaseNumber as nvarchar),''))-3,4)+coalesce(Season,''), " & _
        "z.SubModuleName+' - '+Remarks " & _
        "FROM tblRemarks as x left join tblConstructionPhase as y on x.PhaseName=y.PhaseName " & _
        "INNER JOIN syssubmodule as z ON x.SubModuleID=z.SubModuleID"
    End Function

    ''' <summary>
    ''' Fills querystrings from index 1 with one INSERT per mitigation option. Each insert writes a
    ''' fixed label into rptComments for every source row that qualifies, usually where its check
    ''' column is 1. The key is 'Mitigation' plus a category letter plus the running counter as two
    ''' digits. Because the counter never resets, the numbers run on across categories: M01 to M24,
    ''' C25 to C34, A35 to A44, E45 to E49, W50 to W59 and S60.
    ''' </summary>
    Friend Function GetMitigationSettingsQueryStrings(ByRef querystrings() As String) As String

        ' ReDim without Preserve throws away whatever array the caller passed in. The 100 slots
        ' leave room for the 60 used here, and the ReDim Preserve at the end trims the array to
        ' the last index written.
        ReDim querystrings(100)
        Dim i As Long
        Dim str As String

        ' i starts at 0 and is raised before each use, so slot 0 stays empty and the first key is
        ' MitigationM01. Format(i, "00") pads to two digits; once i passed 99 the key would grow
        ' to three digits.
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Increase Density' from tblLandUseMitigation where IncreaseDensityCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Increase Diversity' from tblLandUseMitigation where IncreaseDiversityCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Improve Walkability Design' from tblLandUseMitigation where ImproveWalkabilityDesignCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Improve Destination Accessibility' from tblLandUseMitigation where ImproveDestinationAccessibilityCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Increase Transit Accessibility' from tblLandUseMitigation where IncreaseTransitAccessibilityCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Integrate Below Market Rate Housing' from tblLandUseMitigation where IntegrateBelowMarketRateHousingCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Improve Pedestrian Network' from tblLandUseMitigation where ImprovePedestrianNetworkCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Provide Traffic Calming Measures' from tblLandUseMitigation where ProvideTrafficCalmingMeasuresCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Implement NEV Network' from tblLandUseMitigation where ImplementNEVNetworkCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Limit Parking Supply' from tblLandUseMitigation where LimitParkingSupplyCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Unbundle Parking Cost' from tblLandUseMitigation where UnbundleParkingCostCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','On Street Market Pricing' from tblLandUseMitigation where OnStreetMarketPricingCheck=1"


        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Provide BRT System' from tblLandUseMitigation where ProvideBRTSystemCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Expand Transit Network' from tblLandUseMitigation where ExpandTransitNetworkCheck=1"

        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Increase Transit Frequency' from tblLandUseMitigation where IncreaseTransitFrequencyCheck=1"


        i += 1
        ' Commute options read tblCommuteMitigation but keep the letter M, so they continue the
        ' land use numbering as M16 to M24.
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Implement Trip Reduction Program' from tblCommuteMitigation where ImplementTripReductionProgramCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Transit Subsidy' from tblCommuteMitigation where TransitSubsidyCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Implement Employee Parking CashOut' from tblCommuteMitigation where ImplementEmployeeParkingCashOutCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Workplace Parking Charge' from tblCommuteMitigation where WorkplaceParkingChargeCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Encourage Telecommuting and Alternative Work Schedules' from tblCommuteMitigation where EncourageTelecommutingCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Market Commute Trip Reduction Option' from tblCommuteMitigation where MarketCommuteTripReductionOptionCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Employee Vanpool/Shuttle' from tblCommuteMitigation where EmployeeVanpoolCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Provide Riade Sharing Program' from tblCommuteMitigation where ProvideRideSharingProgramCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationM" & Format(i, "00") & "','Implement School Bus Program' from tblCommuteMitigation where ImplementSchoolBusProgramCheck=1"

        i += 1
        ' Construction equipment rows qualify by their settings rather than by a check flag. A row
        ' qualifies on any fuel other than 'Diesel' (a null fuel is compared as '' and so
        ' qualifies), on a tier or DPF value other than empty or 'No Change', or on an oxidation
        ' catalyst value above 0. One comment row is written per qualifying equipment row, so
        ' several qualifying rows give several identical comments.
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Use Alternative Fuel for Construction Equipment' from tblConstEquipMitigation where coalesce(FuelType,'') <> 'Diesel'"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Use Cleaner Engines for Construction Equipment' from tblConstEquipMitigation where coalesce(Tier,'') <> 'No Change' and coalesce(Tier,'')<>''"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Use DPF for Construction Equipment' from tblConstEquipMitigation where coalesce(DPF,'') <> 'No Change' and coalesce(DPF,'')<>''"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Use Oxidation Catalyst for Construction Equipment' from tblConstEquipMitigation where coalesce(OxidationCatalyst,0) > 0"

        i += 1
        ' Construction dust measures use check flags again and continue the C keys as C29 to C34.
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Use Soil Stabilizer' from tblConstDustMitigation where SoilStabilizerCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Replace Ground Cover' from tblConstDustMitigation where ReplaceGroundCoverCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Water Exposed Area' from tblConstDustMitigation where WaterExposedAreaCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Water Unpaved Roads' from tblConstDustMitigation where WaterUnpavedRoadMoistureContentCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Reduce Vehicle Speed on Unpaved Roads' from tblConstDustMitigation where WaterUnpavedRoadVehicleSpeedCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationC" & Format(i, "00") & "','Clean Paved Roads' from tblConstDustMitigation where CleanPavedRoadCheck=1"

        i += 1
        ' Area source measures from tblAreaMitigation take the letter A and the numbers 35 to 44.
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use Electric Lawnmower' from tblAreaMitigation where LandscapeLawnmowerCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use Electric Leafblower' from tblAreaMitigation where LandscapeLeafblowerCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use Electric Chainsaw' from tblAreaMitigation where LandscapeChainsawCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use Low VOC Paint - Residential Interior' from tblAreaMitigation where UseLowVOCPaintResidentialInteriorCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use Low VOC Paint - Residential Exterior' from tblAreaMitigation where UseLowVOCPaintResidentialExteriorCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use Low VOC Paint - Non-Residential Interior' from tblAreaMitigation where UseLowVOCPaintNonResidentialInteriorCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use Low VOC Paint - Non-Residential Exterior' from tblAreaMitigation where UseLowVOCPaintNonResidentialExteriorCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use only Natural Gas Hearths' from tblAreaMitigation where HearthOnlyNaturalGasHearthCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','No Hearths Installed' from tblAreaMitigation where NoHearthCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationA" & Format(i, "00") & "','Use Low VOC Cleaning Supplies' from tblAreaMitigation where UseLowVOCCleaningSuppliesCheck=1"


        i += 1
        ' Energy measures take the letter E and the numbers 45 to 49.
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationE" & Format(i, "00") & "','Exceed Title 24' from tblEnergyMitigation where ExceedTitle24Check=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationE" & Format(i, "00") & "','Install High Efficiency Lighting' from tblEnergyMitigation where InstallHighEfficiencyLightingCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationE" & Format(i, "00") & "','Kilowatt Hours of Renewable Electricity Generated' from tblEnergyMitigation where KwhGeneratedCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationE" & Format(i, "00") & "','Percent of Electricity Use Generated with Renewable Energy' from tblEnergyMitigation where PercentOfElectricityUseGeneratedCheck=1"
        i += 1
        ' The appliance measure has no check column. A row is written for every pair of
        ' tblEnergyUse and tblApplianceMitigation rows whose land use subtypes match, so several
        ' matching subtypes give several identical comments.
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationE" & Format(i, "00") & "','Install Energy Efficient Appliances' from tblEnergyUse INNER JOIN tblApplianceMitigation ON ApplianceLandUseSubType = EnergyUseLandUseSubType"

        i += 1
        ' Water measures take the letter W and the numbers 50 to 59.
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Apply Water Conservation Strategy' from tblWaterMitigation where ApplyWaterConservationStrategyCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Use Reclaimed Water' from tblWaterMitigation where UseReclaimedWaterCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Use Grey Water' from tblWaterMitigation where UseGreyWaterCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Install Low Flow Bathroom Faucet' from tblWaterMitigation where InstallLowFlowBathroomFaucetCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Install Low Flow Kitchen Faucet' from tblWaterMitigation where InstallLowFlowKitchenFaucetCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Install Low Flow Toilet' from tblWaterMitigation where InstallLowFlowToiletCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Install Low Flow Shower' from tblWaterMitigation where InstallLowFlowShowerCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Turf Reduction' from tblWaterMitigation where TurfReductionCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Use Water Efficient Irrigation System' from tblWaterMitigation where UseWaterEfficientIrrigationSystemCheck=1"
        i += 1
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationW" & Format(i, "00") & "','Use Water Efficient Landscaping' from tblWaterMitigation where WaterEfficientLandscapeCheck=1"


        i += 1
        ' The single waste measure takes the letter S and number 60, the last slot written.
        querystrings(i) = "INSERT INTO rptComments (CommentInfo,Comment) " & _
        "select 'MitigationS" & Format(i, "00") & "','Institute Recycling and Composting Services' from tblWasteMitigation where InstituteRecyclingAndCompostingServicesCheck=1"


        ' Trims the array to the 60 slots written, so the caller's loop up to UBound runs exactly
        ' these inserts.
        ReDim Preserve querystrings(i)
        Return str
    End Function

    ''' <summary>
    ''' Computes the mobile-source VMT reduction fractions from land use shares and from the land
    ''' use and commute mitigation settings, and publishes them to g-prefixed variables. It then
    ''' rebuilds clcEmissionsScratchTable with unmitigated and mitigated trips and VMT per vehicle
    ''' trip line, and only after that returns the INSERT that summarises the scratch table into
    ''' rptTripSummary. Each measure follows one path: a fraction from its inputs, zero when its
    ''' check is 0, an optional cap, then a combined value of 1 minus a product of factors, with
    ''' caps that depend on the project setting.
    ''' </summary>
    Friend Function GetReportTripSummaryQueryString() As String
        ' Shares of total land use square footage for six categories. They feed the land use
        ' index, and a category with no square footage gets 0.01 instead of 0 so that its
        ' logarithm stays defined.
        Dim SingleFamilyDetachedPercentOfTotal As Double
        Dim SingleFamilyAttachedPercentOfTotal As Double
        Dim CommercialPercentOfTotal As Double
        Dim IndustrialPercentOfTotal As Double
        Dim InstitutionalPercentOfTotal As Double
        Dim RecreationalPercentOfTotal As Double

        Dim PopulationTemp As Double
        Dim SumSquarefootageTot As Double
        Dim SumSquarefootageSFH As Double
        Dim SumSquarefootageMFH As Double
        Dim SumSquarefootageCommercial As Double
        Dim SumSquarefootageIndustrial As Double
        Dim SumSquarefootageInstitutional As Double
        Dim SumSquarefootageRecreational As Double

        'land use mitigation settings
        Dim projectsetting As String
        ' Land use mitigation inputs, taken from the last tblLandUseMitigation row read. The check
        ' values are 0 or 1 flags that serve both in If tests and as multipliers in the
        ' combination formulas, where a 0 flag turns that measure's factor into 1.
        Dim mode As Double
        Dim TFC As Double
        Dim DENSITY_DU_ACRE As Double
        Dim DENSITY_JOB_ACRE As Double
        Dim DIVERSITY As Double
        Dim DESIGN As Double
        Dim DESIGN_EFFIC As Double
        Dim DESTINATIONS As Double
        Dim DESTINATIONS_DIST As Double
        Dim TOD As Double
        Dim TOD_RESI As Double
        Dim AFFORDABLE As Double
        Dim DU As Double
        Dim WALK_CHECK As Double
        Dim WALK_TYPE As String
        Dim WALK_NETWORK_REDUCTION As Double
        Dim CALM As Double
        Dim CALM_STREET As Double
        Dim CALM_INTER As Double
        Dim CALM_INTER_PERCENT As Double
        Dim NEV As Double
        Dim PARKING As Double
        Dim PARKING_SPACES As Double
        Dim PARKING_COST_UNBUND As Double
        Dim PARKING_COST As Double
        Dim STREET_MARKET As Double
        Dim PARKING_COST_EMPLOY As Double
        Dim BRT As Double
        Dim BRT_NETWORK As Double
        Dim NETWORK As Double
        Dim NETWORK_PERCENTAGE As Double
        Dim ELASTICITY_EXP_NET_1280 As Double
        Dim FREQUENCY As Double
        Dim FREQUENCY_LEVEL As String
        Dim FREQUENCY_PERCENT As Double
        Dim ELASTICITY_INC_TRAN_FREQ As Double

        'commute mitigation settings
        Dim TRIP_REDUCTION_CHECK As Double
        Dim TRIP_REDUCTION_NUMBER As Double
        Dim CommuteTripReductionType As String
        Dim TRIP_REDUCTION_STRENGTH As Double
        Dim TRANSIT_SUB_CHECK As Double
        Dim TRANSIT_SUB_PERCENT_EMPLOYEE As Double
        Dim TRANSIT_SUB_AMOUNT As String
        Dim TRANSIT_SUB_PERCENT_REDUCTION As Double
        Dim PARKING_CASHOUT_CHECK As Double
        Dim PARKING_CASHOUT_PERCENT_EMPLOYEE As Double
        Dim PARKING_CASHOUT_PERCENT_REDUCTION As Double
        Dim PARKING_CHARGE_CHECK As Double
        Dim PARKING_CHARGE_PERCENT_EMPLOYEE As Double
        Dim PARKING_CHARGE_PERCENT_COST As String
        Dim PARKING_CHARGE_PERCENT_REDUCTION As Double
        Dim TELECOM_CHECK As Double
        Dim TELECOM_PERCENT_EMPLOYEE_9_80 As String
        Dim TELECOM_PERCENT_EMPLOYEE_4_40 As String
        Dim TELECOM_PERCENT_EMPLOYEE_1_5 As String
        Dim TELECOM_PERCENT_EMPLOYEE_9_80_PR As Double
        Dim TELECOM_PERCENT_EMPLOYEE_4_40_PR As Double
        Dim TELECOM_PERCENT_EMPLOYEE_1_5_PR As Double
        Dim COMMUTE_MARKET_CHECK As Double
        Dim COMMUTE_MARKET_PERCENT As Double
        Dim COMMUTE_EMPLOY_CHECK As Double
        Dim COMMUTE_EMPLOY_PERCENT As Double
        Dim COMMUTE_MODE_PERCENT As Double
        Dim COMMUTE_RIDE_CHECK As Double
        Dim COMMUTE_RIDE_PERCENT As Double
        Dim COMMUTE_RIDE_REDUCTION_PERCENT As Double
        Dim COMMUTE_SCHOOL_CHECK As Double
        Dim COMMUTE_SCHOOL_PERCENT_FAM_USING As Double

        'calculated values
        Dim DwellingDensityReduction As Double
        Dim JobDensityReduction As Double
        Dim IncreaseDensityFractionReduction As Double
        Dim LandUseIndex As Double
        Dim LandUseIndexRatio As Double
        Dim IncreaseDiversityFractionReduction As Double
        Dim ImproveWalkabilityDesignFractionReduction As Double
        Dim ImproveDestinationAccessibilityFractionReduction As Double
        Dim TransitAccessibilityPercentReduction As Double
        Dim IncreaseTransitAccessibilityFractionReduction As Double
        Dim IntegrateBelowMarketRateHousingFractionReduction As Double
        Dim LandUseTotalFractionReduction As Double
        Dim ImplementNEVNetworkFractionReduction As Double
        Dim ImprovePedestrianNetworkTotalFractionReduction As Double
        Dim LimitParkingSupplySpaceFractionReduction As Double
        Dim UnbundleParkingCostFractionReduction As Double
        Dim OnStreetMarketPricingPriceFractionReduction As Double
        Dim LimitParkingSupplyTotalFractionReduction As Double
        Dim ProvideBRTSystemFractionReduction As Double
        Dim ExpandTransitNetworkFractionReduction As Double
        Dim TransitFrequencyLevelFactor As Double
        Dim IncreaseTransitFrequencyFractionReduction As Double
        Dim TransitImprovementTotalFractionReduction As Double
        Dim LandUseNSiteEnhancementTotalFractionReduction As Double
        Dim TELECOM_PERCENT_REDUCTION As Double
        Dim MarketCommuteTripReductionOptionFractionReduction As Double
        Dim EmployeeVanpoolFractionReduction As Double
        Dim CommuteVMTReduction As Double
        Dim ImplementSchoolBusProgramFractionReduction As Double
        Dim LandUseAndSchoolBusVMTReduction As Double
        Dim TotalVMTReduction As Double
        Dim EducationalTotalVMTReduction As Double

        Dim strQuery As String
        Dim tblQuery As New DataTable
        Dim dr As DataRow

        ' coalesce turns a null TotalPopulation into 0. If several project rows came back, the
        ' last one read would be kept.
        strQuery = "SELECT coalesce(TotalPopulation,0) as Population  FROM tblProjectCharacteristics"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            PopulationTemp = dr("Population")
        Next

        ' The total over all land use rows is the denominator for every share below. Land use
        ' types outside the six categories still count toward this total, so the six shares can
        ' add up to less than 1.
        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootage FROM tblLandUse"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageTot = dr("SumSquarefootage")
        Next

        ' A category with zero square footage gets a share of 0.01, because the land use index
        ' multiplies each share by its natural log and 0 times Log(0) yields NaN. With no land use
        ' rows at all, every category sum is 0 and all six shares become 0.01.
        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageSFH FROM tblLandUse WHERE LandUseSubType = 'Single Family Housing'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageSFH = dr("SumSquarefootageSFH")
            If SumSquarefootageSFH = 0 Then
                SingleFamilyDetachedPercentOfTotal = 0.01
            Else
                SingleFamilyDetachedPercentOfTotal = SumSquarefootageSFH / SumSquarefootageTot
            End If
        Next

        ' The attached share covers every Residential row whose subtype is not Single Family
        ' Housing.
        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageMFH FROM tblLandUse WHERE LandUseType = 'Residential' AND LandUseSubType <> 'Single Family Housing'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageMFH = dr("SumSquarefootageMFH")
            If SumSquarefootageMFH = 0 Then
                SingleFamilyAttachedPercentOfTotal = 0.01
            Else
                SingleFamilyAttachedPercentOfTotal = SumSquarefootageMFH / SumSquarefootageTot
            End If
        Next

        ' Commercial and Retail land use types are pooled into one share.
        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageCommercial FROM tblLandUse WHERE LandUseType = 'Commercial' OR LandUseType = 'Retail'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageCommercial = dr("SumSquarefootageCommercial")
            If SumSquarefootageCommercial = 0 Then
                CommercialPercentOfTotal = 0.01
            Else
                CommercialPercentOfTotal = SumSquarefootageCommercial / SumSquarefootageTot
            End If
        Next

        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageIndustrial FROM tblLandUse WHERE LandUseType = 'Industrial'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageIndustrial = dr("SumSquarefootageIndustrial")
            If SumSquarefootageIndustrial = 0 Then
                IndustrialPercentOfTotal = 0.01
            Else
                IndustrialPercentOfTotal = SumSquarefootageIndustrial / SumSquarefootageTot
            End If
        Next

        ' Educational land uses make up the institutional share.
        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageInstitutional FROM tblLandUse WHERE LandUseType = 'Educational'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageInstitutional = dr("SumSquarefootageInstitutional")
            If SumSquarefootageInstitutional = 0 Then
                InstitutionalPercentOfTotal = 0.01
            Else
                InstitutionalPercentOfTotal = SumSquarefootageInstitutional / SumSquarefootageTot
            End If
        Next

        ' Recreational is the sixth category; the total divided by these six is what Math.Log(6)
        ' normalises against below.
        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageRecreational FROM tblLandUse WHERE LandUseType ='Recreational'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageRecreational = dr("SumSquarefootageRecreational")
            If SumSquarefootageRecreational = 0 Then
                RecreationalPercentOfTotal = 0.01
            Else
                RecreationalPercentOfTotal = SumSquarefootageRecreational / SumSquarefootageTot
            End If
        Next

        ' These six queries run the same SQL and the same zero rule as the six above, so the
        ' shares that reach the index equal those computed in the first pass.
        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageSFH FROM tblLandUse WHERE LandUseSubType = 'Single Family Housing'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageSFH = dr("SumSquarefootageSFH")
            If SumSquarefootageSFH = 0 Then
                SingleFamilyDetachedPercentOfTotal = 0.01
            Else
                SingleFamilyDetachedPercentOfTotal = SumSquarefootageSFH / SumSquarefootageTot
            End If
        Next

        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageMFH FROM tblLandUse WHERE LandUseType = 'Residential' AND LandUseSubType <> 'Single Family Housing'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageMFH = dr("SumSquarefootageMFH")
            If SumSquarefootageMFH = 0 Then
                SingleFamilyAttachedPercentOfTotal = 0.01
            Else
                SingleFamilyAttachedPercentOfTotal = SumSquarefootageMFH / SumSquarefootageTot
            End If
        Next

        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageCommercial FROM tblLandUse WHERE LandUseType = 'Commercial' OR LandUseType = 'Retail'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageCommercial = dr("SumSquarefootageCommercial")
            If SumSquarefootageCommercial = 0 Then
                CommercialPercentOfTotal = 0.01
            Else
                CommercialPercentOfTotal = SumSquarefootageCommercial / SumSquarefootageTot
            End If
        Next

        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageIndustrial FROM tblLandUse WHERE LandUseType = 'Industrial'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageIndustrial = dr("SumSquarefootageIndustrial")
            If SumSquarefootageIndustrial = 0 Then
                IndustrialPercentOfTotal = 0.01
            Else
                IndustrialPercentOfTotal = SumSquarefootageIndustrial / SumSquarefootageTot
            End If
        Next

        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageInstitutional FROM tblLandUse WHERE LandUseType = 'Educational'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageInstitutional = dr("SumSquarefootageInstitutional")
            If SumSquarefootageInstitutional = 0 Then
                InstitutionalPercentOfTotal = 0.01
            Else
                InstitutionalPercentOfTotal = SumSquarefootageInstitutional / SumSquarefootageTot
            End If
        Next

        strQuery = "SELECT coalesce(SUM(LandUseSquareFeet),0) as SumSquarefootageRecreational FROM tblLandUse WHERE LandUseType ='Recreational'"
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            SumSquarefootageRecreational = dr("SumSquarefootageRecreational")
            If SumSquarefootageRecreational = 0 Then
                RecreationalPercentOfTotal = 0.01
            Else
                RecreationalPercentOfTotal = SumSquarefootageRecreational / SumSquarefootageTot
            End If
        Next

        'land use mitigation
        strQuery = "SELECT * FROM tblLandUseMitigation"
        ' Every column is copied into locals. With several rows the last one wins; with no rows
        ' every input keeps its default of 0 or Nothing, so every check flag is 0 and drops its
        ' measure out of the combined totals.
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            projectsetting = dr("ProjectSetting") & "" 'no setting chosen yet: nothing is capped
            mode = IIf(IsDBNull(dr("Mode")) = True, 0, dr("Mode"))
            ' Check columns are assigned without a DBNull test, so they must hold a value. The
            ' other inputs fall back to 0 when null, or to '' in the case of the frequency level.
            TFC = dr("IncreaseDensityCheck")
            DENSITY_DU_ACRE = IIf(IsDBNull(dr("IncreaseDensityDUPerAcre")) = True, 0, dr("IncreaseDensityDUPerAcre"))
            DENSITY_JOB_ACRE = IIf(IsDBNull(dr("IncreaseDensityJobPerAcre")) = True, 0, dr("IncreaseDensityJobPerAcre"))
            DIVERSITY = dr("IncreaseDiversityCheck")
            DESIGN = dr("ImproveWalkabilityDesignCheck")
            DESIGN_EFFIC = IIf(IsDBNull(dr("ImproveWalkabilityDesignIntersections")) = True, 0, dr("ImproveWalkabilityDesignIntersections"))
            DESTINATIONS = dr("ImproveDestinationAccessibilityCheck")
            DESTINATIONS_DIST = IIf(IsDBNull(dr("ImproveDestinationAccessibilityDistance")) = True, 0, dr("ImproveDestinationAccessibilityDistance"))
            TOD = dr("IncreaseTransitAccessibilityCheck")
            TOD_RESI = IIf(IsDBNull(dr("IncreaseTransitAccessibilityDistance")) = True, 0, dr("IncreaseTransitAccessibilityDistance"))
            AFFORDABLE = dr("IntegrateBelowMarketRateHousingCheck")
            DU = IIf(IsDBNull(dr("IntegrateBelowMarketRateHousingDU")) = True, 0, dr("IntegrateBelowMarketRateHousingDU"))
            WALK_CHECK = dr("ImprovePedestrianNetworkCheck")
            WALK_TYPE = IIf(IsDBNull(dr("ImprovePedestrianNetworkSelection")) = True, 0, dr("ImprovePedestrianNetworkSelection"))
            WALK_NETWORK_REDUCTION = IIf(IsDBNull(dr("PedestrianNetworkPercentReduction")) = True, 0, dr("PedestrianNetworkPercentReduction"))
            CALM = dr("ProvideTrafficCalmingMeasuresCheck")
            CALM_STREET = IIf(IsDBNull(dr("ProvideTrafficCalmingMeasuresPercentStreet")) = True, 0, dr("ProvideTrafficCalmingMeasuresPercentStreet"))
            CALM_INTER = IIf(IsDBNull(dr("ProvideTrafficCalmingMeasuresPercentIntersection")) = True, 0, dr("ProvideTrafficCalmingMeasuresPercentIntersection"))
            CALM_INTER_PERCENT = IIf(IsDBNull(dr("ProvideTrafficCalmingMeasuresPercentIntersection")) = True, 0, dr("ProvideTrafficCalmingMeasuresPercentIntersection"))
            NEV = dr("ImplementNEVNetworkCheck")
            PARKING = dr("LimitParkingSupplyCheck")
            PARKING_SPACES = IIf(IsDBNull(dr("LimitParkingSupplySpacePercentReduction")) = True, 0, dr("LimitParkingSupplySpacePercentReduction"))
            PARKING_COST_UNBUND = dr("UnbundleParkingCostCheck")
            PARKING_COST = IIf(IsDBNull(dr("UnbundleParkingCostCost")) = True, 0, dr("UnbundleParkingCostCost"))
            STREET_MARKET = dr("OnStreetMarketPricingCheck")
            PARKING_COST_EMPLOY = IIf(IsDBNull(dr("OnStreetMarketPricingPricePercentIncrease")) = True, 0, dr("OnStreetMarketPricingPricePercentIncrease"))
            BRT = dr("ProvideBRTSystemCheck")
            BRT_NETWORK = IIf(IsDBNull(dr("ProvideBRTSystemPercentBRT")) = True, 0, dr("ProvideBRTSystemPercentBRT"))
            NETWORK = dr("ExpandTransitNetworkCheck")
            NETWORK_PERCENTAGE = IIf(IsDBNull(dr("ExpandTransitNetworkTransitCoveragePercentIncrease")) = True, 0, dr("ExpandTransitNetworkTransitCoveragePercentIncrease"))
            ELASTICITY_EXP_NET_1280 = IIf(IsDBNull(dr("ElasticityRespectToServiceCoverage")) = True, 0, dr("ElasticityRespectToServiceCoverage"))
            FREQUENCY = IIf(IsDBNull(dr("IncreaseTransitFrequencyCheck")) = True, 0, dr("IncreaseTransitFrequencyCheck"))
            FREQUENCY_LEVEL = IIf(IsDBNull(dr("IncreaseTransitFrequencyImplementationLevel")) = True, "", dr("IncreaseTransitFrequencyImplementationLevel"))
            FREQUENCY_PERCENT = IIf(IsDBNull(dr("IncreaseTransitFrequencyHeadwaysPercentReduction")) = True, 0, dr("IncreaseTransitFrequencyHeadwaysPercentReduction"))
            ELASTICITY_INC_TRAN_FREQ = IIf(IsDBNull(dr("ElasticityRespectToIncreasedTrasitFreq")) = True, 0, dr("ElasticityRespectToIncreasedTrasitFreq"))
        Next

        'begin trip reduction
        If TFC <> 0 Then
            ' The dwelling reduction is 0.07 times the relative excess over 7.6 units per acre,
            ' and the job reduction is 0.07 times the relative excess over 20 jobs per acre. For
            ' example, 15.2 units per acre gives 0.07 × 7.6 / 7.6 = 0.07. Densities below these
            ' bases give negative values.
            DwellingDensityReduction = 0.07 * (DENSITY_DU_ACRE - 7.6) / 7.6
            JobDensityReduction = 0.07 * (DENSITY_JOB_ACRE - 20) / 20
            ' The larger of the dwelling-based and job-based values is kept, so the project is
            ' credited for whichever density is further above its base.
            If DwellingDensityReduction > JobDensityReduction Then
                IncreaseDensityFractionReduction = DwellingDensityReduction
            Else
                IncreaseDensityFractionReduction = JobDensityReduction
            End If
            If IncreaseDensityFractionReduction > 30 Then IncreaseDensityFractionReduction = 30
        Else
            IncreaseDensityFractionReduction = 0
        End If

        ' Normalised entropy of the six shares: minus the sum of share × ln(share), divided by ln
        ' 6. Six equal shares of 1/6 give exactly 1. The all-0.01 case gives 6 × 0.01 × 4.605 /
        ' 1.792 ≈ 0.154.
        LandUseIndex = -(SingleFamilyDetachedPercentOfTotal * Math.Log(SingleFamilyDetachedPercentOfTotal) + SingleFamilyAttachedPercentOfTotal * Math.Log(SingleFamilyAttachedPercentOfTotal) + _
                       CommercialPercentOfTotal * Math.Log(CommercialPercentOfTotal) + IndustrialPercentOfTotal * Math.Log(IndustrialPercentOfTotal) + InstitutionalPercentOfTotal * Math.Log(InstitutionalPercentOfTotal) + RecreationalPercentOfTotal * Math.Log(RecreationalPercentOfTotal)) / Math.Log(6)
        ' The ratio measures how far the index is above 0.15, relative to 0.15. An index of 1
        ' gives (1 − 0.15) / 0.15 ≈ 5.67, which the next line caps at 5. The all-0.01 index of
        ' 0.154 gives about 0.028.
        LandUseIndexRatio = (LandUseIndex - 0.15) / 0.15
        If LandUseIndexRatio > 5 Then LandUseIndexRatio = 5
        ' Each unit of the ratio is worth 0.09, so the capped ratio of 5 would give 0.45, and the
        ' 0.3 cap on the next line is what binds. This value is computed whatever the check says;
        ' the DIVERSITY flag decides only whether it enters the land use total.
        IncreaseDiversityFractionReduction = LandUseIndexRatio * 0.09
        If IncreaseDiversityFractionReduction > 0.3 Then IncreaseDiversityFractionReduction = 0.3

        If DESIGN <> 0 Then
            ' Each intersection density above 36 adds to the reduction: 72 gives 0.12 × 36 / 36 =
            ' 0.12. Values below 36 give a negative reduction. Only the upper bound of 0.6 below
            ' is applied.
            ImproveWalkabilityDesignFractionReduction = 0.12 * ((DESIGN_EFFIC - 36) / 36)
        Else
            ImproveWalkabilityDesignFractionReduction = 0
        End If
        If ImproveWalkabilityDesignFractionReduction > 0.6 Then ImproveWalkabilityDesignFractionReduction = 0.6

        If DESTINATIONS <> 0 Then
            ' The reduction shrinks as the distance grows toward 12: a distance of 6 gives 0.2 × 6
            ' / 12 = 0.1, and 0 gives the full 0.2. Distances above 12 give a negative value, with
            ' no cap on either side.
            ImproveDestinationAccessibilityFractionReduction = 0.2 * ((12 - DESTINATIONS_DIST) / 12)
        Else
            ImproveDestinationAccessibilityFractionReduction = 0
        End If

        'reduction in VMT for every % increase in transit accessiblity
        If TOD_RESI <= 0.5 Then
            ' Piecewise linear in the distance: up to 0.5 the percent is 36.7 − 50d, and from 0.5
            ' to 3 it is 13.9 − 4.4d. Both pieces give 11.7 at 0.5, so the curve is continuous
            ' there; at 3 it gives 0.7, and beyond 3 the percent is 0. A distance of 0.25 gives
            ' 24.2.
            TransitAccessibilityPercentReduction = -50 * TOD_RESI + 38 - 1.3
        ElseIf TOD_RESI > 0.5 And TOD_RESI <= 3 Then
            TransitAccessibilityPercentReduction = -4.4 * TOD_RESI + 15.2 - 1.3
        Else
            TransitAccessibilityPercentReduction = 0
        End If

        ' The percent is turned into a fraction and scaled by 0.67: 24.2 gives 0.162. A null
        ' distance reads as 0 and gives 36.7 × 0.67 / 100 ≈ 0.246. That value only counts in the
        ' total when the TOD flag is 1.
        IncreaseTransitAccessibilityFractionReduction = TransitAccessibilityPercentReduction * 0.67 / 100
        If IncreaseTransitAccessibilityFractionReduction > 0.3 Then IncreaseTransitAccessibilityFractionReduction = 0.3

        If AFFORDABLE <> 0 Then
            ' Each percent of below-market units is worth 0.04 percent of VMT, so 50 gives 0.04 ×
            ' 50 / 100 = 0.02.
            IntegrateBelowMarketRateHousingFractionReduction = 0.04 * DU / 100
        Else
            IntegrateBelowMarketRateHousingFractionReduction = 0
        End If


        ' Each factor is 1 plus its check flag times its reduction, because subtracting a negative
        ' adds. A measure whose flag is 0 therefore contributes a factor of exactly 1 and drops
        ' out. Density, design and destinations are additionally scaled by 0.01, while diversity,
        ' transit accessibility and affordable housing enter at full size.
        LandUseTotalFractionReduction = 1 - (1 - -0.01 * TFC * IncreaseDensityFractionReduction) * (1 - -1 * DIVERSITY * IncreaseDiversityFractionReduction) * (1 - -0.01 * DESIGN * ImproveWalkabilityDesignFractionReduction) * (1 - -0.01 * DESTINATIONS * ImproveDestinationAccessibilityFractionReduction) * (1 - -1 * TOD * IncreaseTransitAccessibilityFractionReduction) * (1 - -1 * AFFORDABLE * IntegrateBelowMarketRateHousingFractionReduction)

        ' The caps grow with the setting: 0.05 for Low Density Suburban, 0.1 for Suburban Center,
        ' 0.3 for Urban Center and 0.65 for Urban. The names are matched as exact strings.
        Select Case projectsetting
            Case "Low Density Suburban"
                If LandUseTotalFractionReduction > 0.05 Then
                    LandUseTotalFractionReduction = 0.05
                End If
            Case "Suburban Center"
                If LandUseTotalFractionReduction > 0.1 Then
                    LandUseTotalFractionReduction = 0.1
                End If
            Case "Urban Center"
                If LandUseTotalFractionReduction > 0.3 Then
                    LandUseTotalFractionReduction = 0.3
                End If
            Case "Urban"
                If LandUseTotalFractionReduction > 0.65 Then
                    LandUseTotalFractionReduction = 0.65
                End If
        End Select


        If WALK_CHECK <> 0 Then
            ' A fixed fraction of 0.005, set when the pedestrian network check is on. It reaches
            ' the pedestrian total only through the NEV flag in the formula that follows.
            ImplementNEVNetworkFractionReduction = 0.005
        Else
            ImplementNEVNetworkFractionReduction = 0
        End If


        ' The pedestrian network and traffic calming inputs are whole percentages divided by 100,
        ' while the NEV value is already a fraction. As in the land use total, each factor is 1
        ' plus flag × value, so a measure whose flag is 0 contributes a factor of 1.
        ImprovePedestrianNetworkTotalFractionReduction = 1 - (1 - -1 * WALK_CHECK * WALK_NETWORK_REDUCTION / 100) * (1 - -1 * CALM * CALM_INTER_PERCENT / 100) * (1 - -1 * NEV * ImplementNEVNetworkFractionReduction)

        ' The cap depends on whether the NEV measure is on: 0.05 without it and 0.15 with it.
        If NEV = 0 Then
            If ImprovePedestrianNetworkTotalFractionReduction > 0.05 Then ImprovePedestrianNetworkTotalFractionReduction = 0.05
        ElseIf NEV <> 0 Then
            If ImprovePedestrianNetworkTotalFractionReduction > 0.15 Then ImprovePedestrianNetworkTotalFractionReduction = 0.15
        End If

        If PARKING = 0 Then
            LimitParkingSupplySpaceFractionReduction = 0
        Else
            ' Half of the percent of spaces removed counts as reduction: 20 percent gives 0.5 × 20
            ' / 100 = 0.1.
            LimitParkingSupplySpaceFractionReduction = 0.5 * PARKING_SPACES / 100
        End If

        If PARKING_COST_UNBUND = 0 Then
            UnbundleParkingCostFractionReduction = 0
        Else
            ' The monthly cost is annualised (× 12) and compared with 4000, then scaled by 0.34. A
            ' cost of 100 gives 0.34 × 1200 / 4000 = 0.102.
            UnbundleParkingCostFractionReduction = 0.34 * PARKING_COST * 12 / 4000
        End If

        If STREET_MARKET = 0 Then
            OnStreetMarketPricingPriceFractionReduction = 0
        Else
            ' Each percent of price increase is worth 0.11 percent: 25 gives 0.0275.
            OnStreetMarketPricingPriceFractionReduction = 0.11 * PARKING_COST_EMPLOY / 100
        End If

        ' The three parking measures are combined the same flag-gated way, and the result is
        ' capped at 0.2 on the next line, whatever the project setting.
        LimitParkingSupplyTotalFractionReduction = 1 - (1 - -1 * PARKING * LimitParkingSupplySpaceFractionReduction) * (1 - -1 * PARKING_COST_UNBUND * UnbundleParkingCostFractionReduction) * (1 - -1 * STREET_MARKET * OnStreetMarketPricingPriceFractionReduction)
        If LimitParkingSupplyTotalFractionReduction > 0.2 Then LimitParkingSupplyTotalFractionReduction = 0.2

        If BRT <> 0 Then
            ' The reduction is the BRT coverage percent times mode share, scaled by 0.28 and 0.67.
            ' Mode 10 and coverage 50 give 0.28 × 0.1 × 50 × 0.67 / 100 ≈ 0.0094.
            ProvideBRTSystemFractionReduction = 0.28 * (mode / 100) * BRT_NETWORK * 0.67 / 100
        Else
            ProvideBRTSystemFractionReduction = 0
        End If

        If NETWORK <> 0 Then
            ' Coverage increase times elasticity times mode share times 0.67: 20 percent,
            ' elasticity 1 and mode 10 give 0.2 × 1 × 0.1 × 0.67 = 0.0134.
            ExpandTransitNetworkFractionReduction = NETWORK_PERCENTAGE / 100 * ELASTICITY_EXP_NET_1280 * (mode / 100) * 0.67
        Else
            ExpandTransitNetworkFractionReduction = 0
        End If

        ' Only the two exact level strings give a factor. Any other value, including the '' used
        ' for null, gives 0, which zeroes the frequency reduction even when its check is on.
        If FREQUENCY_LEVEL = "< 50%" Then
            TransitFrequencyLevelFactor = 0.5
        ElseIf FREQUENCY_LEVEL = ">= 50%" Then
            TransitFrequencyLevelFactor = 0.85
        Else
            TransitFrequencyLevelFactor = 0
        End If

        If FREQUENCY <> 0 Then
            ' Headway reduction times elasticity times level factor times mode share times 0.67:
            ' 20 percent, elasticity 0.5, level factor 0.5 and mode 10 give 0.2 × 0.5 × 0.5 × 0.1
            ' × 0.67 ≈ 0.0034.
            IncreaseTransitFrequencyFractionReduction = FREQUENCY_PERCENT / 100 * ELASTICITY_INC_TRAN_FREQ * TransitFrequencyLevelFactor * (mode / 100) * 0.67
        Else
            IncreaseTransitFrequencyFractionReduction = 0
        End If
        ' The three transit measures are combined the flag-gated way and capped at 0.1 on the next
        ' line, whatever the project setting.
        TransitImprovementTotalFractionReduction = 1 - (1 - -1 * BRT * ProvideBRTSystemFractionReduction) * (1 - -1 * NETWORK * ExpandTransitNetworkFractionReduction) * (1 - -1 * FREQUENCY * IncreaseTransitFrequencyFractionReduction)
        If TransitImprovementTotalFractionReduction > 0.1 Then TransitImprovementTotalFractionReduction = 0.1
        ' The four group totals combine as 1 minus the product of their complements. For example,
        ' 0.1, 0.05, 0.2 and 0.1 give 1 − 0.9 × 0.95 × 0.8 × 0.9 ≈ 0.384, which the Urban Center
        ' cap below lowers to 0.35.
        LandUseNSiteEnhancementTotalFractionReduction = 1 - (1 - LandUseTotalFractionReduction) * (1 - ImprovePedestrianNetworkTotalFractionReduction) * (1 - LimitParkingSupplyTotalFractionReduction) * (1 - TransitImprovementTotalFractionReduction)
        ' The setting caps here are 0.1, 0.15, 0.35 and 0.7, each 0.05 above the matching land use
        ' cap.
        Select Case projectsetting
            Case "Low Density Suburban"
                If LandUseNSiteEnhancementTotalFractionReduction > 0.1 Then
                    LandUseNSiteEnhancementTotalFractionReduction = 0.1
                End If
            Case "Suburban Center"
                If LandUseNSiteEnhancementTotalFractionReduction > 0.15 Then
                    LandUseNSiteEnhancementTotalFractionReduction = 0.15
                End If
            Case "Urban Center"
                If LandUseNSiteEnhancementTotalFractionReduction > 0.35 Then
                    LandUseNSiteEnhancementTotalFractionReduction = 0.35
                End If
            Case "Urban"
                If LandUseNSiteEnhancementTotalFractionReduction > 0.7 Then
                    LandUseNSiteEnhancementTotalFractionReduction = 0.7
                End If
        End Select

        'commute mitigation
        strQuery = "SELECT * FROM tblCommuteMitigation"
        ' Same pattern as the land use read: the last row wins, the check columns must not be
        ' null, and the other inputs fall back to 0 when null.
        Call queries.RunQuery(strQuery, tblQuery)
        For Each dr In tblQuery.Rows
            TRIP_REDUCTION_CHECK = dr("ImplementTripReductionProgramCheck")
            TRIP_REDUCTION_NUMBER = IIf(IsDBNull(dr("ImplementTripReductionProgramPercentEmployee")) = True, 0, dr("ImplementTripReductionProgramPercentEmployee"))
            CommuteTripReductionType = IIf(IsDBNull(dr("ImplementTripReductionProgramType")) = True, 0, dr("ImplementTripReductionProgramType"))
            TRIP_REDUCTION_STRENGTH = IIf(IsDBNull(dr("ImplementTripReductionProgramPercentReduction")) = True, 0, dr("ImplementTripReductionProgramPercentReduction"))
            TRANSIT_SUB_CHECK = dr("TransitSubsidyCheck")
            TRANSIT_SUB_PERCENT_EMPLOYEE = IIf(IsDBNull(dr("TransitSubsidyPercentEmployee")) = True, 0, dr("TransitSubsidyPercentEmployee"))
            TRANSIT_SUB_AMOUNT = IIf(IsDBNull(dr("TransitSubsidyDailySubsidyAmount")) = True, 0, dr("TransitSubsidyDailySubsidyAmount"))
            TRANSIT_SUB_PERCENT_REDUCTION = IIf(IsDBNull(dr("TransitSubsidyDailySubsidyPercentReduction")) = True, 0, dr("TransitSubsidyDailySubsidyPercentReduction"))
            PARKING_CASHOUT_CHECK = dr("ImplementEmployeeParkingCashOutCheck")
            PARKING_CASHOUT_PERCENT_EMPLOYEE = IIf(IsDBNull(dr("ImplementEmployeeParkingCashOutPercentEmployee")) = True, 0, dr("ImplementEmployeeParkingCashOutPercentEmployee"))
            PARKING_CASHOUT_PERCENT_REDUCTION = IIf(IsDBNull(dr("ImplementEmployeeParkingCashOutPercentReduction")) = True, 0, dr("ImplementEmployeeParkingCashOutPercentReduction"))
            PARKING_CHARGE_CHECK = dr("WorkplaceParkingChargeCheck")
            PARKING_CHARGE_PERCENT_EMPLOYEE = IIf(IsDBNull(dr("WorkplaceParkingChargePercentEmployee")) = True, 0, dr("WorkplaceParkingChargePercentEmployee"))
            PARKING_CHARGE_PERCENT_COST = IIf(IsDBNull(dr("WorkplaceParkingChargeCost")) = True, 0, dr("WorkplaceParkingChargeCost"))
            PARKING_CHARGE_PERCENT_REDUCTION = IIf(IsDBNull(dr("WorkplaceParkingChargePercentReduction")) = True, 0, dr("WorkplaceParkingChargePercentReduction"))
            TELECOM_CHECK = dr("EncourageTelecommutingCheck")
            TELECOM_PERCENT_EMPLOYEE_9_80 = IIf(IsDBNull(dr("EncourageTelecommutingPercentEmployee9_80")) = True, 0, dr("EncourageTelecommutingPercentEmployee9_80"))
            TELECOM_PERCENT_EMPLOYEE_4_40 = IIf(IsDBNull(dr("EncourageTelecommutingPercentEmployee4_40")) = True, 0, dr("EncourageTelecommutingPercentEmployee4_40"))
            TELECOM_PERCENT_EMPLOYEE_1_5 = IIf(IsDBNull(dr("EncourageTelecommutingPercentEmployee1_5days")) = True, 0, dr("EncourageTelecommutingPercentEmployee1_5days"))
            TELECOM_PERCENT_EMPLOYEE_9_80_PR = IIf(IsDBNull(dr("EncourageTelecommutingPercentEmployee9_80PR")) = True, 0, dr("EncourageTelecommutingPercentEmployee9_80PR"))
            TELECOM_PERCENT_EMPLOYEE_4_40_PR = IIf(IsDBNull(dr("EncourageTelecommutingPercentEmployee4_40PR")) = True, 0, dr("EncourageTelecommutingPercentEmployee4_40PR"))
            TELECOM_PERCENT_EMPLOYEE_1_5_PR = IIf(IsDBNull(dr("EncourageTelecommutingPercentEmployee1_5daysPR")) = True, 0, dr("EncourageTelecommutingPercentEmployee1_5daysPR"))
            COMMUTE_MARKET_CHECK = dr("MarketCommuteTripReductionOptionCheck")
            COMMUTE_MARKET_PERCENT = IIf(IsDBNull(dr("MarketCommuteTripReductionOptionPercentEmployee")) = True, 0, dr("MarketCommuteTripReductionOptionPercentEmployee"))
            COMMUTE_EMPLOY_CHECK = dr("EmployeeVanpoolCheck")
            COMMUTE_EMPLOY_PERCENT = IIf(IsDBNull(dr("EmployeeVanpoolPercentEmployee")) = True, 0, dr("EmployeeVanpoolPercentEmployee"))
            COMMUTE_MODE_PERCENT = IIf(IsDBNull(dr("EmployeeVanpoolPercentModeShare")) = True, 0, dr("EmployeeVanpoolPercentModeShare"))
            COMMUTE_RIDE_CHECK = dr("ProvideRideSharingProgramCheck")
            COMMUTE_RIDE_PERCENT = IIf(IsDBNull(dr("ProvideRideSharingProgramPercentEmployee")) = True, 0, dr("ProvideRideSharingProgramPercentEmployee"))
            COMMUTE_RIDE_REDUCTION_PERCENT = IIf(IsDBNull(dr("ProvideRideSharingProgramPercentReduction")) = True, 0, dr("ProvideRideSharingProgramPercentReduction"))
            COMMUTE_SCHOOL_CHECK = dr("ImplementSchoolBusProgramCheck")
            COMMUTE_SCHOOL_PERCENT_FAM_USING = IIf(IsDBNull(dr("ImplementSchoolBusProgramPercentFamilyUsing")) = True, 0, dr("ImplementSchoolBusProgramPercentFamilyUsing"))
        Next

        'trip reduction program
        If TRIP_REDUCTION_CHECK = 0 Then TRIP_REDUCTION_STRENGTH = 0
        'transit subsady
        If TRANSIT_SUB_CHECK = 0 Then TRANSIT_SUB_PERCENT_REDUCTION = 0
        'parking cachout
        If PARKING_CASHOUT_CHECK = 0 Then PARKING_CASHOUT_PERCENT_REDUCTION = 0
        'parking charge
        If PARKING_CHARGE_CHECK = 0 Then PARKING_CHARGE_PERCENT_REDUCTION = 0
        'telecommute
        If TELECOM_CHECK = 0 Then
            ' With telecommuting off, the three schedule percentages are zeroed as well, so the g
            ' value published below is 0.
            TELECOM_PERCENT_REDUCTION = 0
            TELECOM_PERCENT_EMPLOYEE_9_80_PR = 0
            TELECOM_PERCENT_EMPLOYEE_4_40_PR = 0
            TELECOM_PERCENT_EMPLOYEE_1_5_PR = 0
        Else
            ' The telecommute reduction is the sum of the three schedule percentages, for example
            ' 1 + 2 + 0.5 = 3.5, and stays in percent until the combination divides it by 100.
            TELECOM_PERCENT_REDUCTION = TELECOM_PERCENT_EMPLOYEE_9_80_PR + TELECOM_PERCENT_EMPLOYEE_4_40_PR + TELECOM_PERCENT_EMPLOYEE_1_5_PR
        End If
        'Market Commute Trip Reduction Option 
        If COMMUTE_MARKET_CHECK <> 0 Then
            ' Each percent of employees reached is worth 0.04 percent: 50 gives 0.02.
            MarketCommuteTripReductionOptionFractionReduction = 0.04 * COMMUTE_MARKET_PERCENT / 100
        Else
            MarketCommuteTripReductionOptionFractionReduction = 0
        End If
        'employee vanpool/vanshare and shuttle
        If COMMUTE_EMPLOY_CHECK <> 0 Then
            ' Mode share times the share of employees times 0.67: 10 and 50 percent give 0.1 × 0.5
            ' × 0.67 = 0.0335.
            EmployeeVanpoolFractionReduction = COMMUTE_MODE_PERCENT / 100 * (COMMUTE_EMPLOY_PERCENT / 100) * 0.67
        Else
            EmployeeVanpoolFractionReduction = 0
        End If
        'ridesharing
        If COMMUTE_RIDE_CHECK = 0 Then COMMUTE_RIDE_REDUCTION_PERCENT = 0


        ' Percent inputs are divided by 100 here, while the market, vanpool and school values are
        ' already fractions. Each measure's factor is 1 plus flag × value, and the zeroing above
        ' makes an unchecked measure's factor 1 regardless. The next line caps the result at 0.25.
        CommuteVMTReduction = 1 - (1 - -1 * TRIP_REDUCTION_CHECK * TRIP_REDUCTION_STRENGTH / 100) * (1 - -1 * TRANSIT_SUB_CHECK * TRANSIT_SUB_PERCENT_REDUCTION / 100) * (1 - -1 * PARKING_CASHOUT_CHECK * PARKING_CASHOUT_PERCENT_REDUCTION / 100) * (1 - -1 * PARKING_CHARGE_CHECK * PARKING_CHARGE_PERCENT_REDUCTION / 100) * (1 - -1 * TELECOM_CHECK * TELECOM_PERCENT_REDUCTION / 100) * (1 - -1 * COMMUTE_MARKET_CHECK * MarketCommuteTripReductionOptionFractionReduction) * (1 - -1 * COMMUTE_EMPLOY_CHECK * EmployeeVanpoolFractionReduction) * (1 - -1 * COMMUTE_RIDE_CHECK * COMMUTE_RIDE_REDUCTION_PERCENT / 100)
        If CommuteVMTReduction > 0.25 Then CommuteVMTReduction = 0.25

        'school bus
        If COMMUTE_SCHOOL_CHECK <> 0 Then
            ' Three quarters of the share of families using the bus: 40 percent gives 0.75 × 40 /
            ' 100 = 0.3.
            ImplementSchoolBusProgramFractionReduction = 0.75 * COMMUTE_SCHOOL_PERCENT_FAM_USING / 100
        Else
            ImplementSchoolBusProgramFractionReduction = 0
        End If

        ' Site enhancement and school bus combine as 1 minus the product of their complements.
        ' This combined value has its own setting caps of 0.15, 0.2, 0.4 and 0.75.
        LandUseAndSchoolBusVMTReduction = 1 - (1 - LandUseNSiteEnhancementTotalFractionReduction) * (1 - ImplementSchoolBusProgramFractionReduction)
        Select Case projectsetting
            Case "Low Density Suburban"
                If LandUseAndSchoolBusVMTReduction > 0.15 Then
                    LandUseAndSchoolBusVMTReduction = 0.15
                End If
            Case "Suburban Center"
                If LandUseAndSchoolBusVMTReduction > 0.2 Then
                    LandUseAndSchoolBusVMTReduction = 0.2
                End If
            Case "Urban Center"
                If LandUseAndSchoolBusVMTReduction > 0.4 Then
                    LandUseAndSchoolBusVMTReduction = 0.4
                End If
            Case "Urban"
                If LandUseAndSchoolBusVMTReduction > 0.75 Then
                    LandUseAndSchoolBusVMTReduction = 0.75
                End If
        End Select


        ' The headline reduction combines site enhancement with commute. With 0.35 and 0.25 it is
        ' 1 − 0.65 × 0.75 = 0.5125, which the Urban Center cap below lowers to 0.4.
        TotalVMTReduction = 1 - (1 - LandUseNSiteEnhancementTotalFractionReduction) * (1 - CommuteVMTReduction)
        Select Case projectsetting
            Case "Low Density Suburban"
                If TotalVMTReduction > 0.15 Then
                    TotalVMTReduction = 0.15
                End If
            Case "Suburban Center"
                If TotalVMTReduction > 0.2 Then
                    TotalVMTReduction = 0.2
                End If
            Case "Urban Center"
                If TotalVMTReduction > 0.4 Then
                    TotalVMTReduction = 0.4
                End If
            Case "Urban"
                If TotalVMTReduction > 0.75 Then
                    TotalVMTReduction = 0.75
                End If
        End Select

        ' Educational uses also get the school bus reduction, and this product is not capped by
        ' project setting. With 0.35, 0.25 and 0.3 it is 1 − 0.65 × 0.75 × 0.7 ≈ 0.659.
        EducationalTotalVMTReduction = 1 - (1 - LandUseNSiteEnhancementTotalFractionReduction) * (1 - CommuteVMTReduction) * (1 - ImplementSchoolBusProgramFractionReduction)

        ' The mitigation report shows these reductions as its parameters.
        gIncreaseDensityFractionReduction = IncreaseDensityFractionReduction
        gIncreaseDiversityFractionReduction = IncreaseDiversityFractionReduction
        gImproveWalkabilityDesignFractionReduction = ImproveWalkabilityDesignFractionReduction
        gImproveDestinationAccessibilityFractionReduction = ImproveDestinationAccessibilityFractionReduction
        gIncreaseTransitAccessibilityFractionReduction = IncreaseTransitAccessibilityFractionReduction
        gIntegrateBelowMarketRateHousingFractionReduction = IntegrateBelowMarketRateHousingFractionReduction
        gLandUseTotalFractionReduction = LandUseTotalFractionReduction
        gImplementNEVNetworkFractionReduction = ImplementNEVNetworkFractionReduction
        gImprovePedestrianNetworkTotalFractionReduction = ImprovePedestrianNetworkTotalFractionReduction
        gLimitParkingSupplySpaceFractionReduction = LimitParkingSupplySpaceFractionReduction
        gUnbundleParkingCostFractionReduction = UnbundleParkingCostFractionReduction
        gOnStreetMarketPricingPriceFractionReduction = OnStreetMarketPricingPriceFractionReduction
        gLimitParkingSupplyTotalFractionReduction = LimitParkingSupplyTotalFractionReduction
        gProvideBRTSystemFractionReduction = ProvideBRTSystemFractionReduction
        gExpandTransitNetworkFractionReduction = ExpandTransitNetworkFractionReduction
        gIncreaseTransitFrequencyFractionReduction = IncreaseTransitFrequencyFractionReduction
        gTransitImprovementTotalFractionReduction = TransitImprovementTotalFractionReduction
        gLandUseNSiteEnhancementTotalFractionReduction = LandUseNSiteEnhancementTotalFractionReduction
        ' This global holds a whole percentage (for example 3.5), unlike the fractions published
        ' around it.
        gEncourageTelecommutingPercentReduction = TELECOM_PERCENT_REDUCTION
        gMarketCommuteTripReductionOptionFractionReduction = MarketCommuteTripReductionOptionFractionReduction
        gEmployeeVanpoolFractionReduction = EmployeeVanpoolFractionReduction
        gCommuteVMTReduction = CommuteVMTReduction
        gImplementSchoolBusProgramFractionReduction = ImplementSchoolBusProgramFractionReduction
        gTotalVMTReduction = TotalVMTReduction
        gLandUseIndex = LandUseIndex

        'clear out scratch table
        strQuery = "DELETE FROM clcEmissionsScratchTable"
        ' The scratch table is emptied because the insert below only appends. The rptTripSummary
        ' insert returned at the end reads every row left in it.
        queries.RunQuery(strQuery)


        ' The column list must line up with the SELECT built below. It starts with seven key
        ' columns, then 18 trip columns, 18 VMT columns and 18 mitigated VMT columns. Each block
        ' of 18 runs weekday, Saturday, Sunday, and within each day HW, HS, HO, CC, CW, CNW.
        strQuery = "INSERT INTO clcEmissionsScratchTable " & _
        "(SubModuleID,LineID,LandUseSubType,UnitAmount,PhaseName,Season,EmissionsYear " & _
        ",WkDy_HW_Trip,WkDy_HS_Trip,WkDy_HO_Trip,WkDy_CC_Trip,WkDy_CW_Trip,WkDy_CNW_Trip" & _
        ",SatDy_HW_Trip,SatDy_HS_Trip,SatDy_HO_Trip,SatDy_CC_Trip,SatDy_CW_Trip,SatDy_CNW_Trip" & _
        ",SunDy_HW_Trip,SunDy_HS_Trip,SunDy_HO_Trip,SunDy_CC_Trip,SunDy_CW_Trip,SunDy_CNW_Trip " & _
        ",WkDy_HW_VMT,WkDy_HS_VMT,WkDy_HO_VMT,WkDy_CC_VMT,WkDy_CW_VMT,WkDy_CNW_VMT" & _
        ",SatDy_HW_VMT,SatDy_HS_VMT,SatDy_HO_VMT,SatDy_CC_VMT,SatDy_CW_VMT,SatDy_CNW_VMT" & _
        ",SunDy_HW_VMT,SunDy_HS_VMT,SunDy_HO_VMT,SunDy_CC_VMT,SunDy_CW_VMT,SunDy_CNW_VMT " & _
        ",WkDy_HW_VMTm,WkDy_HS_VMTm,WkDy_HO_VMTm,WkDy_CC_VMTm,WkDy_CW_VMTm,WkDy_CNW_VMTm" & _
        ",SatDy_HW_VMTm,SatDy_HS_VMTm,SatDy_HO_VMTm,SatDy_CC_VMTm,SatDy_CW_VMTm,SatDy_CNW_VMTm" & _
        ",SunDy_HW_VMTm,SunDy_HS_VMTm,SunDy_HO_VMTm,SunDy_CC_VMTm,SunDy_CW_VMTm,SunDy_CNW_VMTm) "

        ' Every row is keyed as SubModuleID 12 with no phase or season and year 0. A trip column
        ' is units × daily rate × purpose percent / 100: 100 × 9.5 × 40 / 100 = 380. A VMT column
        ' is units × rate × (primary% × purpose% × length + diverted% × purpose% × length × 0.25 +
        ' pass-by% × purpose% × 0.1) / 10000. With 86/11/3, 40 and length 10 that is 950 × 35512 /
        ' 10000 ≈ 3373.6. CAST(1 as float) makes each product floating point, and the LEFT JOIN
        ' plus coalesce turn unmatched trip lines into zeros.
        strQuery = strQuery & "SELECT 12,d.LineID,d.VehicleTripsLandUseSubType,y.LandUseUnitAmount,'','',0 "

        'weekday trips
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.HW_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.HS_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.HO_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.CC_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.CW_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*coalesce(d.CNW_TTP,0)/100 "

        'saturday trips
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.HW_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.HS_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.HO_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.CC_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.CW_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*coalesce(d.CNW_TTP,0)/100 "

        'sunday trips
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.HW_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.HS_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.HO_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.CC_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.CW_TTP,0)/100 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*coalesce(d.CNW_TTP,0)/100 "

        'weekday VMT
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 "

        'saturday VMT
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 "

        'sunday VMT
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 "


        'weekday mitigated VMT
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(case when y.LandUseType = 'Educational' then (1 - " & EducationalTotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") else (1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") end)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.WD_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 "

        'saturday mitigated VMT
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(case when y.LandUseType = 'Educational' then (1 - " & EducationalTotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") else (1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") end)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.ST_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 "

        'sunday mitigated VMT
        strQuery = strQuery & ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HW_TTP,0)*coalesce(HW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HS_TTP,0)*coalesce(HS_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HS_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.HO_TTP,0)*coalesce(HO_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.HO_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(case when y.LandUseType = 'Educational' then (1 - " & EducationalTotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") else (1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") end)*((coalesce(d.PR_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CC_TTP,0)*coalesce(CC_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CC_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & TotalVMTReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CW_TTP,0)*coalesce(CW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CW_TTP,0)*0.1))/10000 " & _
        ",CAST(1 as float)*coalesce(y.LandUseUnitAmount,0)*coalesce(d.SU_TR,0)*(1 - " & LandUseNSiteEnhancementTotalFractionReduction.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")*((coalesce(d.PR_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*1)+(coalesce(d.DV_TP,0)*coalesce(d.CNW_TTP,0)*coalesce(CNW_TL,0)*0.25)+(coalesce(d.PB_TP,0)*coalesce(d.CNW_TTP,0)*0.1))/10000 " & _
        "FROM tblVehicleTrips as d LEFT JOIN tblLandUse as y ON d.VehicleTripsLandUseSubType = y.LandUseSubType"

        ' Mitigated VMT scales each purpose by (1 - reduction). HW and CW use the total VMT
        ' reduction; HS, HO and CNW use the land-use and site-enhancement total; CC uses the
        ' educational total for Educational land uses and the total VMT reduction otherwise. The
        ' reductions are spliced into the SQL as text in the invariant culture, so they always use a
        ' period as the decimal separator.
        queries.RunQuery(strQuery)


        ' Sums the six purposes per day for trips, and annualises VMT as (5 × weekday + Saturday +
        ' Sunday) × 52. A line with 3373.6 weekday VMT and none at weekends gives 5 × 3373.6 × 52
        ' = 877,136. There is no GROUP BY, so each scratch row becomes one summary row.
        Return "INSERT INTO rptTripSummary " & _
        "(LandUseSubType,WkDy_Trip,SatDy_Trip,SunDy_Trip,AnnualVmt,AnnualVmtMitigated) " & _
        "SELECT " & _
        "LandUseSubType," & _
        "WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip," & _
        "SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip," & _
        "SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip," & _
        "((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)" & _
        "+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)" & _
        "+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52) ," & _
        "((5*(WkDy_HW_VMTm+WkDy_HS_VMTm+WkDy_HO_VMTm+WkDy_CC_VMTm+WkDy_CW_VMTm+WkDy_CNW_VMTm)" & _
        "+(SatDy_HW_VMTm+SatDy_HS_VMTm+SatDy_HO_VMTm+SatDy_CC_VMTm+SatDy_CW_VMTm+SatDy_CNW_VMTm)" & _
        "+(SunDy_HW_VMTm+SunDy_HS_VMTm+SunDy_HO_VMTm+SunDy_CC_VMTm+SunDy_CW_VMTm+SunDy_CNW_VMTm))*52) " & _
        "FROM clcEmissionsScratchTable as a"


    End Function

    Friend Function GetReportTripTypeQueryString() As String
        ' Reports trip lengths and trip purpose percentages per vehicle trip line. Residential
        ' land uses show the home-based columns (HW, HS, HO) and all others show the commercial
        ' ones (CW, CC, CNW). A trip line with no matching land use has a null LandUseType and so
        ' takes the commercial branch.
        GetReportTripTypeQueryString = "INSERT INTO rptTripType " & _
        "(LandUseType,HW_CW_miles,HS_CC_miles,HO_CNW_miles,HW_CW_trip,HS_CC_trip,HO_CNW_trip, PR_TP, DV_TP, PB_TP)" & _
        "SELECT x.VehicleTripsLandUseSubType " & _
        ",case when y.LandUseType = 'Residential' then HW_TL else CW_TL end " & _
        ",case when y.LandUseType = 'Residential' then HS_TL else CC_TL end " & _
        ",case when y.LandUseType = 'Residential' then HO_TL else CNW_TL end " & _
        ",case when y.LandUseType = 'Residential' then HW_TTP else CW_TTP end " & _
        ",case when y.LandUseType = 'Residential' then HS_TTP else CC_TTP end " & _
        ",case when y.LandUseType = 'Residential' then HO_TTP else CNW_TTP end " & _
        ",PR_TP " & _
        ",DV_TP " & _
        ",PB_TP " & _
        "FROM tblVehicleTrips as x LEFT JOIN tblLandUse as y ON x.VehicleTripsLandUseSubType = y.LandUseSubType"
    End Function

    ''' <summary>
    ''' Builds the overall summary sections 2.1 to 2.3 for rptReportGenericEmissions. A row either
    ''' matches one of the WHEN blocks or falls to the ELSE branches. The select list of descriptive
    ''' CASE expressions and pollutant sums is grouped by those same CASE expressions, so every
    ''' distinct combination of section, row text, units and filter key becomes one report row of
    ''' summed pollutants.
    ''' </summary>
    Friend Function GetReportEmissionsQueryStringPart1(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        Dim retvalue As String = ""
        Dim SectionNumber As Long

        ' Each expression starts as 'case ', and each section appends 'when <condition> then
        ' <value> '. The same BlockCondition text goes into every expression, so all columns of
        ' one source row agree on which section it belongs to, and the first matching WHEN wins.
        Dim s1 As String = "case " 'sectionheader
        Dim s2 As String = "case " 'rowdescription
        Dim s3 As String = "case " 'descriptioncolumnheader
        Dim s4 As String = "case " 'descriptioncolumnsubheader
        Dim s5 As String = "case " 'usagecolumnheader
        Dim s6 As String = "case " 'rowusage

        Dim s7 As String 'unitsreg
        Dim s8 As String 'unitsusage
        Dim s9 As String 'unitsghg
        Dim s10 As String 'column visibility
        Dim s11 As String 'filtering info

        Dim BlockCondition As String

        s10 = "case "
        s11 = "case "

        ' The unit labels depend on season and submodule: seasons starting with W or S report
        ' lb/day, and other rows report tons (or MT for the greenhouse gas column) for submodules
        ' 23 and 24, or per-year units otherwise. This matches GetChemTotalsString, which applies
        ' the ton conversion only for seasons starting with A.
        s7 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        s9 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        s8 = "case "

        ' Limits the source rows to submodules 4 to 24, plus 99 and 34. Submodule 99 takes part
        ' here only in its W/S season form, through the section 2.1 condition.
        Dim filterstring As String = "where SubModuleID between 4 and 24 or SubModuleID=99 or SubModuleID=34 "

        SectionNumber = 21
        ' Section 2.1 takes submodule 99 for seasons starting with W or S, and submodules 4 to 11
        ' for seasons starting with A. The inner CASE returns 1 or 0 so that the two different
        ' pairings fit into a single WHEN test.
        BlockCondition = "when case when substring(coalesce(Season,''),1,1) in ('W','S') and SubModuleID=99 then 1 when substring(coalesce(Season,''),1,1) = 'A' and SubModuleID between 4 and 11 then 1 else 0 end = 1 then "
        ' For W and S seasons the header gains ' (Maximum Daily Emission)'.
        s1 = s1 & BlockCondition & "'2.1 Overall Construction'+case when substring(coalesce(Season,''),1,1) in ('W','S') then ' (Maximum Daily Emission)' else '' end "
        ' Splicing 'M' or 'Unm' in front of 'itigated' gives 'Mitigated' when the flag is exactly
        ' 'M' and 'Unmitigated' for any other flag, including null.
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Construction' "
        s4 = s4 & BlockCondition & "'Year' "
        ' Rows in this section are labelled by their emissions year, with a null year shown as an
        ' empty string.
        s2 = s2 & BlockCondition & "coalesce(cast(EmissionsYear as nvarchar),'') "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        ' 'ALL' gives eighteen 1 digits, one per pollutant. The appended digit is 0, and in these
        ' builders that extra digit is 1 only in the sections that also fill RowUsage.
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ' FilteringInfo is two digits of SectionNumber, then the first letter of Season, then the
        ' upper-cased MitigationFlag, with a space for each missing value. SectionNumber 21, Season
        ' 'A' and flag 'm' give '21AM'. substring('0021',3,2) keeps the last two digits, so a
        ' SectionNumber of 100 or more would be cut to its last two.
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 22
        ' Operational submodules 12 to 22 and the off-road submodule 34 form section 2.2. None of
        ' them overlaps the submodules tested in the 2.1 block.
        BlockCondition = "when SubModuleID between 12 and 22 or SubModuleID=34 then "
        s1 = s1 & BlockCondition & "'2.2 Overall Operational' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Operational' "
        s4 = s4 & BlockCondition & "'Category' "
        ' The row description groups submodules into categories: 12 to 14 Mobile, 15 to 19 Area,
        ' 34 Offroad, 20 Energy, 21 Water, and any other submodule in the block Waste.
        s2 = s2 & BlockCondition & "case when SubModuleID between 12 and 14 then 'Mobile' when SubModuleID between 15 and 19 then 'Area' when SubModuleID=34 then 'Offroad' when SubModuleID=20 then 'Energy' when SubModuleID=21 then 'Water' else 'Waste' end "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 23
        ' Vegetation submodules 23 and 24 show only CO2E: the mask is seventeen 0 digits followed
        ' by a 1, plus the trailing '0'.
        BlockCondition = "when SubModuleID between 23 and 24 then "
        s1 = s1 & BlockCondition & "'2.3 Vegetation' "
        s3 = s3 & BlockCondition & "'Vegetation' "
        s4 = s4 & BlockCondition & "'Category' "
        s2 = s2 & BlockCondition & "case when SubModuleID=23 then 'Vegetation Land Change' else 'New Trees' end "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2E") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        ' The header expressions end in ELSE null, while RowUsage and UnitsUsage end in ELSE ''.
        ' This lets a row that matches no block still produce valid text for those two columns.
        s1 = s1 & "else null end"
        s3 = s3 & "else null end"
        s4 = s4 & "else null end"
        s5 = s5 & "else null end"
        s2 = s2 & "else null end"
        s6 = s6 & "else '' end "
        s8 = s8 & "else '' end + ''"
        s11 = s11 & "else null end"
        s10 = s10 & "else null end"

        ' insertchemstring and chemliststring each begin with a comma, so they are appended
        ' straight after FilteringInfo and s11 with no separator. Both must list the same
        ' pollutants in the same order. The GROUP BY repeats the SELECT expressions, so the
        ' pollutant sums are the only aggregated columns.
        retvalue = "INSERT INTO rptReportGenericEmissions " & _
        "(SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") " & _
        "SELECT " & s1 & "," & _
        s2 & "," & _
        s3 & "," & _
        s4 & "," & _
        s5 & "," & _
        s10 & "," & _
        s6 & "," & _
        s8 & "," & _
        s7 & "," & _
        s9 & "," & _
        s11 & _
        chemliststring & " " & _
        "FROM clcEmissionsDetail " & _
        filterstring & " " & _
        "GROUP BY " & s1 & "," & s2 & "," & s3 & "," & s4 & "," & s5 & "," & s10 & "," & s6 & "," & s8 & "," & s7 & "," & s9 & "," & s11
        Return retvalue

    End Function

    ''' <summary>
    ''' Builds the per-phase construction sections (3.x) and the detail blocks for mobile, energy,
    ''' area, water, waste and vegetation. Most of those detail blocks leave the header empty and
    ''' label rows only as mitigated or unmitigated. Same CASE and GROUP BY assembly as the first
    ''' part, but the source is joined to tblConstructionPhase so that PhaseNumber is available.
    ''' </summary>
    Friend Function GetReportEmissionsQueryStringPart2(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        Dim retvalue As String = ""
        Dim SectionNumber As Long

        Dim s1 As String = "case " 'sectionheader
        Dim s2 As String = "case " 'rowdescription
        Dim s3 As String = "case " 'descriptioncolumnheader
        Dim s4 As String = "case " 'descriptioncolumnsubheader
        Dim s5 As String = "case " 'usagecolumnheader
        Dim s6 As String = "case " 'rowusage

        Dim s7 As String 'unitsreg
        Dim s8 As String 'unitsusage
        Dim s9 As String 'unitsghg
        Dim s10 As String 'column visibility
        Dim s11 As String 'filtering info

        Dim BlockCondition As String

        s10 = "case "
        s11 = "case "

        s7 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        s9 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        s8 = "case "

        ' Submodules 34 and 99 are excluded here, unlike in the first part.
        Dim filterstring As String = "where SubModuleID between 4 and 24"

        SectionNumber = 30
        BlockCondition = "when SubModuleID between 4 and 11 then "
        ' The header numbers phases from 3.1: PhaseNumber 1 gives '3.2 ' + name + ' - ' + year.
        ' PhaseName is qualified with clcEmissionsDetail because both joined tables have that
        ' column.
        s1 = s1 & BlockCondition & "'3.'+coalesce(cast(PhaseNumber+1 as nvarchar),'')+' '+clcEmissionsDetail.PhaseName+' - '+cast(EmissionsYear as nvarchar)"
        ' Submodules 6 and 7 are labelled Off-Site and all other construction submodules On-Site.
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Construction '+case when SubModuleID between 6 and 7 then 'Off-Site' else 'On-Site' end "
        s4 = s4 & BlockCondition & "'Category' "
        ' Fixed names cover submodules 5 and 8 to 11. Submodules 4, 6 and 7 use their TripType
        ' value instead.
        s2 = s2 & BlockCondition & "case when SubModuleID=5 then 'Off-Road' when SubModuleID between 8 and 9 then 'Fugitive Dust' when SubModuleID=10 then 'Archit. Coating' when SubModuleID=11 then 'Paving' else coalesce(TripType,'') end  "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ' The filter key is '30', the season letter, the phase padded to two digits, the first
        ' four characters of the year (right-padded with zeros if shorter), the upper-cased flag,
        ' and Z for off-site or Y for on-site. For example, season 'A', phase 2 and flag 'm' give
        ' '30A02', then the year, then 'MY'.
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring('00'+coalesce(cast(PhaseNumber as nvarchar),''),len('00'+coalesce(cast(PhaseNumber as nvarchar),''))-1,2)+substring(cast(EmissionsYear as nvarchar)+'0000',1,4)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1)+case when SubModuleID between 6 and 7 then 'Z' else 'Y' end "

        SectionNumber = 40
        BlockCondition = "when SubModuleID between 12 and 14 then "
        ' Sections 40 to 80 and 10 leave the header text empty. Their FilteringInfo holds only the
        ' two digits and the season letter, so mitigated and unmitigated rows share a key and
        ' differ in RowDescription.
        s1 = s1 & BlockCondition & "'' "
        s3 = s3 & BlockCondition & "'' "
        s4 = s4 & BlockCondition & "'Category' "
        s2 = s2 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        SectionNumber = 50
        BlockCondition = "when SubModuleID between 20 and 20 then "
        s1 = s1 & BlockCondition & "'' "
        s3 = s3 & BlockCondition & "'' "
        s4 = s4 & BlockCondition & "'Category' "
        ' Energy rows are labelled by energy type and flag, for example 'Electricity Mitigated'.
        s2 = s2 & BlockCondition & "coalesce(EnergyUseType,'')+' '+case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        SectionNumber = 60
        BlockCondition = "when SubModuleID between 15 and 19 then "
        s1 = s1 & BlockCondition & "'' "
        s3 = s3 & BlockCondition & "'' "
        s4 = s4 & BlockCondition & "'Category' "
        s2 = s2 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        SectionNumber = 70
        BlockCondition = "when SubModuleID between 21 and 21 then "
        s1 = s1 & BlockCondition & "'' "
        s3 = s3 & BlockCondition & "'' "
        s4 = s4 & BlockCondition & "'Category' "
        s2 = s2 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        ' Water shows only the four greenhouse gas columns, giving a mask of fourteen 0 digits
        ' followed by four 1 digits.
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        SectionNumber = 80
        BlockCondition = "when SubModuleID between 22 and 22 then "
        s1 = s1 & BlockCondition & "'' "
        s3 = s3 & BlockCondition & "'Category/Year' "
        s4 = s4 & BlockCondition & "'' "
        ' Waste rows are labelled by emissions year and flag, so each year gets its own row.
        s2 = s2 & BlockCondition & "coalesce(cast(EmissionsYear as nvarchar),'')+' '+case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        ' Vegetation uses section number 10, which pads to '10'.
        SectionNumber = 10
        BlockCondition = "when SubModuleID between 23 and 24 then "
        s1 = s1 & BlockCondition & "'' "
        s3 = s3 & BlockCondition & "'' "
        s4 = s4 & BlockCondition & "'Category' "
        s2 = s2 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1) "

        s1 = s1 & "else null end"
        s3 = s3 & "else null end"
        s4 = s4 & "else null end"
        s5 = s5 & "else null end"
        s2 = s2 & "else null end"
        s6 = s6 & "else '' end "
        s8 = s8 & "else '' end + ''"
        s11 = s11 & "else null end"
        s10 = s10 & "else null end"

        ' The LEFT JOIN keeps emission rows with no matching phase; for those rows PhaseNumber is
        ' null and the 3.x header shows no number.
        retvalue = "INSERT INTO rptReportGenericEmissions " & _
        "(SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") " & _
        "SELECT " & s1 & "," & _
        s2 & "," & _
        s3 & "," & _
        s4 & "," & _
        s5 & "," & _
        s10 & "," & _
        s6 & "," & _
        s8 & "," & _
        s7 & "," & _
        s9 & "," & _
        s11 & _
        chemliststring & " " & _
        "FROM clcEmissionsDetail left join tblConstructionPhase on clcEmissionsDetail.PhaseName=tblConstructionPhase.PhaseName " & _
        filterstring & " " & _
        "GROUP BY " & s1 & "," & s2 & "," & s3 & "," & s4 & "," & s5 & "," & s10 & "," & s6 & "," & s8 & "," & s7 & "," & s9 & "," & s11
        Return retvalue

    End Function


    ''' <summary>
    ''' Builds the per-item breakdown sections: energy by land use (5.2, 5.3), area by subcategory
    ''' (6.2), water and waste by land use (7.2, 8.2), off-road equipment (section 95) and
    ''' vegetation (10.1, 10.2). Several of these blocks also fill RowUsage with the underlying
    ''' quantity and its unit.
    ''' </summary>
    Friend Function GetReportEmissionsQueryStringPart3(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        Dim retvalue As String = ""
        Dim SectionNumber As Long

        Dim s1 As String = "case " 'sectionheader
        Dim s2 As String = "case " 'rowdescription
        Dim s3 As String = "case " 'descriptioncolumnheader
        Dim s4 As String = "case " 'descriptioncolumnsubheader
        Dim s5 As String = "case " 'usagecolumnheader
        Dim s6 As String = "case " 'rowusage

        Dim s7 As String 'unitsreg
        Dim s8 As String 'unitsusage
        Dim s9 As String 'unitsghg
        Dim s10 As String 'column visibility
        Dim s11 As String 'filtering info

        Dim BlockCondition As String

        s10 = "case "
        s11 = "case "

        s7 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        s9 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        s8 = "case "

        ' Construction submodules are excluded; only 15 to 24 and 34 pass.
        Dim filterstring As String = "where (SubModuleID between 15 and 24) or (SubModuleID = 34)"

        SectionNumber = 52
        ' Natural gas energy rows form section 5.2. Energy rows of any other type fall through to
        ' the electricity block below or to ELSE.
        BlockCondition = "when (SubModuleID between 20 and 20) and (coalesce(EnergyUseType,'')= 'NaturalGas') then "
        s1 = s1 & BlockCondition & "'5.2 Energy by Land Use - '+coalesce(EnergyUseType,'') "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "coalesce(LandUseSubType,'') "
        s5 = s5 & BlockCondition & "coalesce(EnergyUseType,'')+' Use' "
        ' The usage value is cast to text and is part of the GROUP BY, so land uses with different
        ' usage values stay on separate rows. In this block the CASE always resolves to
        ' NaturalGasUse.
        s6 = s6 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then cast(ElectricityUse as nvarchar) else cast(NaturalGasUse as nvarchar) end "
        s8 = s8 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then 'kWh/yr' else 'kBTU/yr' end "
        ' Electricity shows only the four greenhouse gas columns and natural gas shows all
        ' eighteen. The trailing '1' marks that this section fills the usage column.
        s10 = s10 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then " & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & " else " & ConvertChemsToFieldVisibility("ALL") & " end + '1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 53
        ' Electricity energy rows form section 5.3, with usage in kWh/yr.
        BlockCondition = "when (SubModuleID between 20 and 20) and (coalesce(EnergyUseType,'')= 'Electricity') then "
        s1 = s1 & BlockCondition & "'5.3 Energy by Land Use - '+coalesce(EnergyUseType,'') "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "coalesce(LandUseSubType,'') "
        s5 = s5 & BlockCondition & "coalesce(EnergyUseType,'')+' Use' "
        s6 = s6 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then cast(ElectricityUse as nvarchar) else cast(NaturalGasUse as nvarchar) end "
        s8 = s8 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then 'kWh/yr' else 'kBTU/yr' end "
        s10 = s10 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then " & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & " else " & ConvertChemsToFieldVisibility("ALL") & " end + '1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 62
        ' Submodules 15 and 16 are both labelled Hearth, so their sums merge into one row per
        ' flag.
        BlockCondition = "when SubModuleID between 15 and 19 then "
        s1 = s1 & BlockCondition & "'6.2 Area by SubCategory' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'SubCategory' "
        s2 = s2 & BlockCondition & "case when SubModuleID=15 or SubModuleID=16 then 'Hearth' when SubModuleID=17 then 'Consumer Products' when SubModuleID=18 then 'Architectural Coating' when SubModuleID=19 then 'Landscaping' else '' end "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 72
        BlockCondition = "when SubModuleID between 21 and 21 then "
        s1 = s1 & BlockCondition & "'7.2 Water by Land Use' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "coalesce(LandUseSubType,'') "
        s5 = s5 & BlockCondition & "'Indoor/Outdoor Use' "
        ' Indoor and outdoor use are each divided by 1,000,000 to match the Mgal label and shown
        ' as 'indoor / outdoor'; a null side shows as an empty string.
        s6 = s6 & BlockCondition & "coalesce(cast(IndoorWaterUse/1000000 as nvarchar),'')+' / '+coalesce(cast(OutdoorWaterUse/1000000 as nvarchar),'') "
        s8 = s8 & BlockCondition & "'Mgal' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 82
        BlockCondition = "when SubModuleID between 22 and 22 then "
        s1 = s1 & BlockCondition & "'8.2 Waste by Land Use' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "coalesce(LandUseSubType,'') "
        s5 = s5 & BlockCondition & "'Waste Disposed' "
        s6 = s6 & BlockCondition & "cast(SolidWasteGenerationRate as nvarchar) "
        s8 = s8 & BlockCondition & "'tons' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 95
        ' Off-road equipment rows are listed per equipment type under section 95, and the header
        ' is left empty.
        BlockCondition = "when SubModuleID between 34 and 34 then "
        s1 = s1 & BlockCondition & "'' "
        s3 = s3 & BlockCondition & "'UnMitigated/Mitigated' "
        s4 = s4 & BlockCondition & "'Equipment Type' "
        s2 = s2 & BlockCondition & "coalesce(EquipmentType,'') "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        ' Sections 11 and 12 hold the 10.1 and 10.2 vegetation tables. Their filter key ends in a
        ' literal space instead of a mitigation flag.
        SectionNumber = 11
        BlockCondition = "when SubModuleID between 23 and 23 then "
        s1 = s1 & BlockCondition & "'10.1 Vegetation Land Change' "
        s3 = s3 & BlockCondition & "'Vegetation Type' "
        s4 = s4 & BlockCondition & "'' "
        s2 = s2 & BlockCondition & "coalesce(VegetationLandUseSubType,'') "
        s5 = s5 & BlockCondition & "'Initial/Final' "
        ' The usage column shows acres at the beginning and at the end as 'begin / end'.
        s6 = s6 & BlockCondition & "coalesce(cast(AcresBegin as nvarchar),'')+' / '+coalesce(cast(AcresEnd as nvarchar),'') "
        s8 = s8 & BlockCondition & "'Acres' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+' ' "

        SectionNumber = 12
        BlockCondition = "when SubModuleID between 24 and 24 then "
        s1 = s1 & BlockCondition & "'10.2 Net New Trees' "
        s3 = s3 & BlockCondition & "'Species Class' "
        s4 = s4 & BlockCondition & "'' "
        s2 = s2 & BlockCondition & "coalesce(BroadSpeciesClass,'') "
        s5 = s5 & BlockCondition & "'Number of Trees' "
        s6 = s6 & BlockCondition & "cast(NumberOfNewTrees as nvarchar) "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-1,2)+substring(coalesce(Season,'')+' ',1,1)+' ' "

        s1 = s1 & "else null end"
        s3 = s3 & "else null end"
        s4 = s4 & "else null end"
        s5 = s5 & "else null end"
        s2 = s2 & "else null end"
        s6 = s6 & "else '' end "
        s8 = s8 & "else '' end + ''"
        s11 = s11 & "else null end"
        s10 = s10 & "else null end"

        retvalue = "INSERT INTO rptReportGenericEmissions " & _
        "(SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") " & _
        "SELECT " & s1 & "," & _
        s2 & "," & _
        s3 & "," & _
        s4 & "," & _
        s5 & "," & _
        s10 & "," & _
        s6 & "," & _
        s8 & "," & _
        s7 & "," & _
        s9 & "," & _
        s11 & _
        chemliststring & " " & _
        "FROM clcEmissionsDetail " & _
        filterstring & " " & _
        "GROUP BY " & s1 & "," & s2 & "," & s3 & "," & s4 & "," & s5 & "," & s10 & "," & s6 & "," & s8 & "," & s7 & "," & s9 & "," & s11
        Return retvalue

    End Function


    ''' <summary>
    ''' Lists the annual off-road equipment emissions (submodule 5) by equipment type, split into
    ''' mitigated and unmitigated rows.
    ''' </summary>
    Friend Function GetOffRoadEquipmentMitigation(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        Dim retvalue As String = ""
        Dim SectionNumber As Long

        Dim s1 As String = "case " 'sectionheader
        Dim s2 As String = "case " 'rowdescription
        Dim s3 As String = "case " 'descriptioncolumnheader
        Dim s4 As String = "case " 'descriptioncolumnsubheader
        Dim s5 As String = "case " 'usagecolumnheader
        Dim s6 As String = "case " 'rowusage

        Dim s7 As String 'unitsreg
        Dim s8 As String 'unitsusage
        Dim s9 As String 'unitsghg
        Dim s10 As String 'column visibility
        Dim s11 As String 'filtering info

        Dim BlockCondition As String

        s10 = "case "
        s11 = "case "

        s7 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        s9 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        s8 = "case "

        ' Only rows whose season is exactly 'A' pass the filter, so the W/S branches of the unit
        ' expressions are never reached here.
        Dim filterstring As String = "where (SubModuleID = 5) and (Season = 'A') "

        SectionNumber = 133
        BlockCondition = "when SubModuleID = 5 then "
        s1 = s1 & BlockCondition & "'OffRoad Equipment Mitigation'"
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Construction ' "
        s4 = s4 & BlockCondition & "'Equipment Type' "
        s2 = s2 & BlockCondition & "coalesce(EquipmentType,'') "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        ' Three-digit section numbers keep three digits: '00133' has length 5, so the substring
        ' starts at 3 and returns '133', followed by the season letter and flag, as in '133AM'.
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        s1 = s1 & "else null end"
        s3 = s3 & "else null end"
        s4 = s4 & "else null end"
        s5 = s5 & "else null end"
        s2 = s2 & "else null end"
        s6 = s6 & "else '' end "
        s8 = s8 & "else '' end + ''"
        s11 = s11 & "else null end"
        s10 = s10 & "else null end"

        retvalue = "INSERT INTO rptReportGenericEmissions " & _
        "(SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") " & _
        "SELECT " & s1 & "," & _
        s2 & "," & _
        s3 & "," & _
        s4 & "," & _
        s5 & "," & _
        s10 & "," & _
        s6 & "," & _
        s8 & "," & _
        s7 & "," & _
        s9 & "," & _
        s11 & _
        chemliststring & " " & _
        "FROM clcEmissionsDetail " & _
        filterstring & " " & _
        "GROUP BY " & s1 & "," & s2 & "," & s3 & "," & s4 & "," & s5 & "," & s10 & "," & s6 & "," & s8 & "," & s7 & "," & s9 & "," & s11
        Return retvalue

    End Function

    ''' <summary>
    ''' Lists the annual construction emissions per phase name, with the construction category as
    ''' the subheader and on-site or off-site in the column header.
    ''' </summary>
    Friend Function GetConstructionMitigationSummary(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        Dim retvalue As String = ""
        Dim SectionNumber As Long

        Dim s1 As String = "case " 'sectionheader
        Dim s2 As String = "case " 'rowdescription
        Dim s3 As String = "case " 'descriptioncolumnheader
        Dim s4 As String = "case " 'descriptioncolumnsubheader
        Dim s5 As String = "case " 'usagecolumnheader
        Dim s6 As String = "case " 'rowusage

        Dim s7 As String 'unitsreg
        Dim s8 As String 'unitsusage
        Dim s9 As String 'unitsghg
        Dim s10 As String 'column visibility
        Dim s11 As String 'filtering info

        Dim BlockCondition As String

        s10 = "case "
        s11 = "case "

        s7 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        s9 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        s8 = "case "

        Dim filterstring As String = "where (SubModuleID between 4 and 11) and (Season = 'A') "


        SectionNumber = 144
        BlockCondition = "when SubModuleID between 4 and 11 then "
        s1 = s1 & BlockCondition & "'Construction Mitigation Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated Construction '+case when SubModuleID between 6 and 7 then 'Off-Site' else 'On-Site' end "
        ' The category names follow the same submodule mapping as the per-phase section 3.x, with
        ' TripType used for submodules 4, 6 and 7.
        s4 = s4 & BlockCondition & "case when SubModuleID=5 then 'Off-Road' when SubModuleID between 8 and 9 then 'Fugitive Dust' when SubModuleID=10 then 'Archit. Coating' when SubModuleID=11 then 'Paving' else coalesce(TripType,'') end  "
        ' PhaseName is qualified with clcEmissionsDetail because the joined tblConstructionPhase
        ' also has a PhaseName column.
        s2 = s2 & BlockCondition & "clcEmissionsDetail.PhaseName "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        s1 = s1 & "else null end"
        s3 = s3 & "else null end"
        s4 = s4 & "else null end"
        s5 = s5 & "else null end"
        s2 = s2 & "else null end"
        s6 = s6 & "else '' end "
        s8 = s8 & "else '' end + ''"
        s11 = s11 & "else null end"
        s10 = s10 & "else null end"

        retvalue = "INSERT INTO rptReportGenericEmissions " & _
        "(SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") " & _
        "SELECT " & s1 & "," & _
        s2 & "," & _
        s3 & "," & _
        s4 & "," & _
        s5 & "," & _
        s10 & "," & _
        s6 & "," & _
        s8 & "," & _
        s7 & "," & _
        s9 & "," & _
        s11 & _
        chemliststring & " " & _
        "FROM clcEmissionsDetail left join tblConstructionPhase on clcEmissionsDetail.PhaseName=tblConstructionPhase.PhaseName " & _
        filterstring & " " & _
        "GROUP BY " & s1 & "," & s2 & "," & s3 & "," & s4 & "," & s5 & "," & s10 & "," & s6 & "," & s8 & "," & s7 & "," & s9 & "," & s11
        Return retvalue

    End Function

    ''' <summary>
    ''' Builds the annual operational summary. Each operational source becomes its own block with a
    ''' three-digit section number from 155 to 194, so each source's mitigated and unmitigated
    ''' totals land on separate rows under one shared header.
    ''' </summary>
    Friend Function GetOperationalSummary(ByVal chemliststring As String, ByVal insertchemstring As String) As String
        Dim retvalue As String = ""
        Dim SectionNumber As Long

        Dim s1 As String = "case " 'sectionheader
        Dim s2 As String = "case " 'rowdescription
        Dim s3 As String = "case " 'descriptioncolumnheader
        Dim s4 As String = "case " 'descriptioncolumnsubheader
        Dim s5 As String = "case " 'usagecolumnheader
        Dim s6 As String = "case " 'rowusage

        Dim s7 As String 'unitsreg
        Dim s8 As String 'unitsusage
        Dim s9 As String 'unitsghg
        Dim s10 As String 'column visibility
        Dim s11 As String 'filtering info

        Dim BlockCondition As String

        s10 = "case "
        s11 = "case "

        s7 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'tons' else 'tons/yr' end end "
        s9 = "case when substring(coalesce(Season,''),1,1) in ('W','S') then 'lb/day' else case when SubModuleID in (23,24) then 'MT' else 'MT/yr' end end "
        s8 = "case "

        ' Only annual rows for submodules 12 to 22 pass; the off-road submodule 34 is not included
        ' in this summary.
        Dim filterstring As String = "where (SubModuleID between 12 and 22) and (Season = 'A') "

        SectionNumber = 155
        ' Mobile submodules 12 to 14 merge into one 'Mobile' row per flag.
        BlockCondition = "when SubModuleID between 12 and 14 then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'' "
        s2 = s2 & BlockCondition & "'Mobile' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 156
        ' Energy rows are split by exact type. Submodule 20 rows with any type other than
        ' NaturalGas or Electricity match no block and fall to the ELSE branches.
        BlockCondition = "when (SubModuleID between 20 and 20) and (coalesce(EnergyUseType,'')= 'NaturalGas') then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "'Energy Natural Gas' "
        s5 = s5 & BlockCondition & "coalesce(EnergyUseType,'')+' Use' "
        s6 = s6 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then cast(ElectricityUse as nvarchar) else cast(NaturalGasUse as nvarchar) end "
        s8 = s8 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then 'kWh/yr' else 'kBTU/yr' end "
        s10 = s10 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then " & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & " else " & ConvertChemsToFieldVisibility("ALL") & " end + '1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 157
        BlockCondition = "when (SubModuleID between 20 and 20) and (coalesce(EnergyUseType,'')= 'Electricity') then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "'Energy Electricity' "
        s5 = s5 & BlockCondition & "coalesce(EnergyUseType,'')+' Use' "
        s6 = s6 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then cast(ElectricityUse as nvarchar) else cast(NaturalGasUse as nvarchar) end "
        s8 = s8 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then 'kWh/yr' else 'kBTU/yr' end "
        s10 = s10 & BlockCondition & "case when coalesce(EnergyUseType,'')='Electricity' then " & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & " else " & ConvertChemsToFieldVisibility("ALL") & " end + '1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 158
        ' Both hearth submodules merge into one row per flag.
        BlockCondition = "when (SubModuleID = 15) or (SubModuleID = 16) then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'SubCategory' "
        s2 = s2 & BlockCondition & "'Hearth' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 159
        BlockCondition = "when SubModuleID = 17 then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'SubCategory' "
        s2 = s2 & BlockCondition & "'Consumer Products' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 190
        BlockCondition = "when SubModuleID = 18 then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'SubCategory' "
        s2 = s2 & BlockCondition & "'Architectural Coating' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "


        SectionNumber = 191
        BlockCondition = "when SubModuleID = 19 then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'SubCategory' "
        s2 = s2 & BlockCondition & "'Lanscaping' "
        s5 = s5 & BlockCondition & "'' "
        s6 = s6 & BlockCondition & "'' "
        s8 = s8 & BlockCondition & "'' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("ALL") & "+'0' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 192
        ' Water rows are split by their EnergyUseType value: 'Indoor' shows indoor use and
        ' 'Outdoor' shows outdoor use, each in Mgal. Water rows with any other value fall to ELSE.
        BlockCondition = "when (SubModuleID between 21 and 21) and (coalesce(EnergyUseType,'')= 'Indoor') then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "'Water Indoor' "
        s5 = s5 & BlockCondition & "'Indoor/Outdoor Use' "
        s6 = s6 & BlockCondition & "coalesce(cast(IndoorWaterUse/1000000 as nvarchar),'') "
        s8 = s8 & BlockCondition & "'Mgal' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 193
        BlockCondition = "when (SubModuleID between 21 and 21) and (coalesce(EnergyUseType,'')= 'Outdoor') then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "'Water Outdoor' "
        s5 = s5 & BlockCondition & "'Indoor/Outdoor Use' "
        s6 = s6 & BlockCondition & "coalesce(cast(OutdoorWaterUse/1000000 as nvarchar),'') "
        s8 = s8 & BlockCondition & "'Mgal' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        SectionNumber = 194
        ' Waste rows show the solid waste generation rate as usage in tons.
        BlockCondition = "when SubModuleID between 22 and 22 then "
        s1 = s1 & BlockCondition & "'Operational Percent Reduction Summary' "
        s3 = s3 & BlockCondition & "case when MitigationFlag='M' then 'M' else 'Unm' end + 'itigated' "
        s4 = s4 & BlockCondition & "'Land Use' "
        s2 = s2 & BlockCondition & "'Solid Waste' "
        s5 = s5 & BlockCondition & "'Waste Disposed' "
        s6 = s6 & BlockCondition & "cast(SolidWasteGenerationRate as nvarchar) "
        s8 = s8 & BlockCondition & "'tons' "
        s10 = s10 & BlockCondition & ConvertChemsToFieldVisibility("CO2,CH4,N2O,CO2E") & "+'1' "
        s11 = s11 & BlockCondition & "substring('00" & SectionNumber & "',len('00" & SectionNumber & "')-2,3)+substring(coalesce(Season,'')+' ',1,1)+substring(upper(coalesce(MitigationFlag,''))+' ',1,1) "

        s1 = s1 & "else null end"
        s3 = s3 & "else null end"
        s4 = s4 & "else null end"
        s5 = s5 & "else null end"
        s2 = s2 & "else null end"
        s6 = s6 & "else '' end "
        s8 = s8 & "else '' end + ''"
        s11 = s11 & "else null end"
        s10 = s10 & "else null end"

        retvalue = "INSERT INTO rptReportGenericEmissions " & _
        "(SectionHeader,RowDescription,DescriptionColumnHeader,DescriptionColumnSubHeader,UsageColumnHeader,ColumnVisibility,RowUsage,UnitsUsage,UnitsReg,UnitsGHG,FilteringInfo" & insertchemstring & ") " & _
        "SELECT " & s1 & "," & _
        s2 & "," & _
        s3 & "," & _
        s4 & "," & _
        s5 & "," & _
        s10 & "," & _
        s6 & "," & _
        s8 & "," & _
        s7 & "," & _
        s9 & "," & _
        s11 & _
        chemliststring & " " & _
        "FROM clcEmissionsDetail " & _
        filterstring & " " & _
        "GROUP BY " & s1 & "," & s2 & "," & s3 & "," & s4 & "," & s5 & "," & s10 & "," & s6 & "," & s8 & "," & s7 & "," & s9 & "," & s11
        Return retvalue

    End Function

    ''' <summary>
    ''' Returns the SELECT fragment of pollutant sums and fills the matching INSERT column list
    ''' through ByRef. Both are built in the same loop over the selected pollutants, so their order
    ''' always agrees. Each entry starts with a comma, and PM2_5 and PM10 each add two columns, the
    ''' base value and the _EX value.
    ''' </summary>
    Friend Function GetChemTotalsString(ByRef insertChemStringWithDisplayFormat As String, ByVal displayFormat As String) As String
        Dim activechems() As String
        Dim tblSelectedPollutants As New DataTable
        Dim subinfo As udtSubModuleInfo
        Dim activechemstring As String
        Dim strquery As String
        Dim sumstrquery As String


        Call queries.GetActiveChemicalNames(subinfo, activechems)
        ' Joins the names as bracketed items. With an array such as '', 'NOX', 'CO' (element 0
        ' empty), the Join gives '],[NOX],[CO'; Mid from 2 drops the leading ']' and the appended
        ' ']' gives ',[NOX],[CO]', the shape searched below.
        activechemstring = Mid(Join(activechems, "],["), 2) & "]"

        'create the string to be included in the main insert script to ensure the chemical sums get added
        strquery = "select PollutantName from tblPollutants where PollutantSelection=1"
        ' Only pollutants flagged in tblPollutants are considered, in the order that table returns
        ' them.
        Call queries.RunQuery(strquery, tblSelectedPollutants)
        sumstrquery = ""
        ' Cleared first because the caller's variable may hold a previous list, and this loop only
        ' appends.
        insertChemStringWithDisplayFormat = ""
        For Each dr As DataRow In tblSelectedPollutants.Rows

            ' Brackets plus the trailing comma force a whole-name match, so ',[PM10],' is not
            ' found inside ',[PM10_EX],'. A pollutant that is selected but not active adds no
            ' column to either string.
            If InStr(1, activechemstring & ",", ",[" & dr("pollutantname") & "],") Then
                If dr("PollutantName") = "PM2_5" Then
                    ' Outside submodule 99, PM2_5 is reported as fugitive + exhaust + PM2_5.
                    ' Groups whose highest submodule is 99 use PM2_5 alone. Missing values count
                    ' as 0 through coalesce.
                    sumstrquery = sumstrquery & ",case when max(submoduleid) <> 99 then " & queries.FormatForSQLQuery("sum(coalesce([PM25_FUG],0)+coalesce([PM25_EX],0)+coalesce([PM2_5],0))", displayFormat) & " else " & queries.FormatForSQLQuery("sum(coalesce([PM2_5],0))", displayFormat) & " end"
                    ' Exhaust is also reported separately, matching the extra [PM25_EX] column
                    ' added to the insert list below.
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([PM25_EX],0))", displayFormat)
                ElseIf dr("PollutantName") = "PM10" Then
                    ' PM10 follows the same rule as PM2_5: fugitive + exhaust + PM10 outside
                    ' submodule 99, and PM10 alone for groups whose highest submodule is 99.
                    sumstrquery = sumstrquery & ",case when max(submoduleid) <> 99 then " & queries.FormatForSQLQuery("sum(coalesce([PM10_FUG],0)+coalesce([PM10_EX],0)+coalesce([PM10],0))", displayFormat) & " else " & queries.FormatForSQLQuery("sum(coalesce([PM10],0))", displayFormat) & " end"
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([PM10_EX],0))", displayFormat)
                ElseIf dr("PollutantName") = "CO2E" And gSeason.StartsWith("A") Then
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0)+coalesce([CO2_NBIO],0)+coalesce([CO2],0)+coalesce([CH4],0)*21.+coalesce([N2O],0)*310.)*0.90718474", displayFormat)
                ElseIf dr("PollutantName") = "CO2E" And (gSeason.StartsWith("S") Or gSeason.StartsWith("W")) Then
                    ' Daily seasons use the same weighting without the ton conversion, keeping
                    ' daily units.
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0)+coalesce([CO2_NBIO],0)+coalesce([CO2],0)+coalesce([CH4],0)*21.+coalesce([N2O],0)*310.)", displayFormat)
                ElseIf dr("PollutantName") = "CH4" And gSeason.StartsWith("A") Then
                    ' The individual greenhouse gases are converted to metric tonnes only for
                    ' annual seasons. For W and S seasons they fall through to the plain sum at
                    ' the end.
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([CH4],0))*0.90718474", displayFormat)
                ElseIf dr("PollutantName") = "CO2_BIO" And gSeason.StartsWith("A") Then
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0))*0.90718474", displayFormat)
                ElseIf dr("PollutantName") = "CO2_NBIO" And gSeason.StartsWith("A") Then
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_NBIO],0))*0.90718474", displayFormat)
                ElseIf dr("PollutantName") = "CO2" And gSeason.StartsWith("A") Then
                    ' For CO2, the biogenic and non-biogenic columns are added, and the CO2 column
                    ' itself is not included.
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0)+coalesce([CO2_NBIO],0))*0.90718474", displayFormat)
                ElseIf dr("PollutantName") = "CO2" And (gSeason.StartsWith("S") Or gSeason.StartsWith("W")) Then
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([CO2_BIO],0)+coalesce([CO2_NBIO],0))", displayFormat)
                ElseIf dr("PollutantName") = "N2O" And gSeason.StartsWith("A") Then
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum(coalesce([N2O],0))*0.90718474", displayFormat)
                Else
                    ' Any other pollutant, and any pollutant whose season does not match an
                    ' earlier branch, gets a plain sum of its own column.
                    sumstrquery = sumstrquery & "," & queries.FormatForSQLQuery("sum([" & dr("pollutantname") & "])", displayFormat)
                End If

                ' Appended in the same iteration as its sum, which keeps the INSERT columns and
                ' SELECT values aligned position by position.
                insertChemStringWithDisplayFormat = insertChemStringWithDisplayFormat & ",[" & dr("pollutantname") & "]"
                If dr("pollutantname") = "PM2_5" Then insertChemStringWithDisplayFormat = insertChemStringWithDisplayFormat & ",[PM25_EX]"
                If dr("pollutantname") = "PM10" Then insertChemStringWithDisplayFormat = insertChemStringWithDisplayFormat & ",[PM10_EX]"
            End If


        Next
        ' An empty result (no pollutant both selected and active) leaves the emission inserts with
        ' only their eleven descriptive columns.
        GetChemTotalsString = sumstrquery
    End Function

    ''' <summary>
    ''' Returns a quoted string of eighteen 0 or 1 digits, one per pollutant in allchems order, with
    ''' 1 where the pollutant is listed. 'CO2,CH4,N2O,CO2E' gives '000000000000001111', and 'ALL'
    ''' gives eighteen 1 digits. Matching ignores case, and names not in allchems are ignored.
    ''' </summary>
    Friend Function ConvertChemsToFieldVisibility(ByVal chemliststring As String) As String
        Dim pollutantnamearray() As String
        ' The order of this list fixes which digit stands for which pollutant in ColumnVisibility,
        ' so it must not be reordered without changing whatever reads that mask.
        Dim allchems As String = "PM10_FUG,PM10_EX,PM10,PM25_FUG,PM25_EX,PM2_5,SO2,NOX,PB,CO,ROG,TOG,CO2_BIO,CO2_NBIO,CO2,CH4,N2O,CO2E"
        Dim allchemsvalues() As String
        Dim retvar As String
        Dim i As Long
        Dim j As Long
        If chemliststring = "ALL" Then chemliststring = allchems
        ' The leading comma makes element 0 empty, so both arrays hold their names from index 1,
        ' which is where both loops start.
        pollutantnamearray = Split("," & chemliststring, ",")
        allchemsvalues = Split("," & allchems, ",")
        retvar = ""
        ' One digit per known pollutant; the inner loop stops at the first match and writes a 1.
        For i = 1 To UBound(allchemsvalues)
            For j = 1 To UBound(pollutantnamearray)
                If LCase(allchemsvalues(i)) = LCase(pollutantnamearray(j)) Then
                    retvar = retvar & "1"
                    Exit For
                End If
            Next
            ' After a For loop runs to the end, j is one past UBound. That is how a missing name
            ' is detected and a 0 is written in its place.
            If j > UBound(pollutantnamearray) Then
                retvar = retvar & "0"
            End If
        Next
        ' Wrapped in single quotes so the mask can be spliced into SQL as a string literal; the
        ' callers then append a fourth-to-last... trailing digit with + '0' or + '1'.
        ConvertChemsToFieldVisibility = "'" & retvar & "'"
    End Function
End Class
