' Holds the program's shared state and start-up routines: a single SQL Server CE connection, the
' helper class instances, the per-submodule settings and SQL fragments for phase day counts.
' InitializeDB runs first. It creates the helpers, works out the data folder, and opens
' CalEEMod.sdf, or rebuilds it from a definition file when the file is missing or its creation
' flags are incomplete. InitializeGlobals must come after it, because it queries that connection
' through queries and looks up frmMain controls to fill gSubModule. It also links each submodule
' to its tab, sub-tab and grids, and collects the fields that drive drop-downs. GetFullChemList
' reads the pollutant list from the same database, and ForceBoolean turns raw column values into
' Booleans.
Imports System.IO

Module Globals

#Region "global variables"
    ''' <summary>
    ''' Highest numbered DataFieldName column read from each sysDropDownType row in
    ''' InitializeGlobals, so DataFieldName1 through DataFieldName7 are checked.
    ''' </summary>
    Friend Const g_MAX_FIELD_INDEX_NUMBER As Integer = 7
    Friend gIinitializing As Boolean = True


    ''' <summary>
    ''' Settings for one sysSubModule row, kept in gSubModule. DataGrid and SuccessfullyLoadedGrid
    ''' are used from index 1: there is one grid, or three when RequiresSeason is set.
    ''' SubModulesToShowOnTab also starts at index 1, and InitializeGlobals fills it with gSubModule
    ''' indices. NotActuallyShowingList is a comma-led list of field names.
    ''' </summary>
    Friend Structure udtSubModuleInfo
        Dim SubModuleID As Long
        Dim DataTableName As String
        Dim SubModuleName As String
        Dim DataGrid() As DataGridView
        Dim TabPageToShow As TabPage            'which tab page to show on the Data Tabs control
        Dim SubTabPageToShow As TabPage         'where tab page is found within the tab
        Dim SubTabControlToShow As TabControl   'which tab control does the subtab belong to
        Dim LoadedAtLeastOnce As Boolean
        Dim OriginalLineIDs() As Long                       'line ids of the first set of data (this one was loaded during startup
        Dim OriginalPhaseNumbers() As String
        Dim OriginalPhaseNames() As String
        Dim SubModulesToShowOnTab() As Long                 'list of line ids in the subtabs that are included on this tab
        Dim ForceComboboxColumns() As Boolean
        Dim SortFields As String
        Dim NotActuallyShowingList As String
        Dim DirtyFieldList As String
        Dim PhaseName As String
        Dim Season As String
        Dim HasLineID As Boolean
        Dim RequiresPhase As Boolean
        Dim FiltersByPhase As Boolean
        Dim RequiresSeason As Boolean
        Dim RequiresLandUse As Boolean
        Dim HasRemarks As Boolean
        Dim HasChemicalCalculations As Boolean
        Dim HasDefaultTable As Boolean
        Dim UserCanAddToTable As Boolean
        Dim SuccessfullyLoadedGrid() As Boolean
        Dim DefaultRecalcWasDelayed As Boolean
        Dim HelpFilePageNumber As Long
    End Structure
    ''' <summary>
    ''' Filled by InitializeGlobals with one entry per sysSubModule row in SubModuleID order,
    ''' starting at index 1; index 0 stays empty. Each found grid's Tag holds its entry's index
    ''' here.
    ''' </summary>
    Friend gSubModule() As udtSubModuleInfo
    ''' <summary>
    ''' Reset to a single empty slot each time InitializeGlobals runs.
    ''' </summary>
    Friend gActiveSubModules() As Long
    Friend gPhaseName As String
    Friend gSeason As String
    Friend gReportType As String
    Friend gEMFACID As String
    Friend gEMFACIDHasChanged As Boolean = False
    Friend gDataDirectory As String
    Friend gLastSelectedTabInModule() As String

    ''' <summary>
    ''' InitializeDB sets its connection string and opens it. When a rebuild is needed, the same
    ''' string tells SqlCeEngine where to create the new file.
    ''' </summary>
    Friend conn As New SqlServerCe.SqlCeConnection 'used throughout

    ''' <summary>
    ''' These stay Nothing until InitializeDB creates them, so any routine here that calls queries
    ''' must run after InitializeDB.
    ''' </summary>
    Friend filehandling As clsFileHandling
    Friend xl As clsExcelFileHandling
    Friend datagridhandling As clsDataGridHandling
    Friend calcs As clsCalculations
    Friend queries As clsQueries
    Friend reports As clsReporting

    Friend gEncrypt As clsEncryption

    Friend gProjectFileName As String
    Friend gDisableFieldChanges As Boolean

    ''' <summary>
    ''' Element type of gCascadeFieldTracking: a field name together with the submodule, grid cell
    ''' or control it came from.
    ''' </summary>
    Structure udtCascadeProcessingInfo
        Dim fieldname As String
        Dim submodule As udtSubModuleInfo
        Dim cell As DataGridViewCell
        Dim ctl As Control
        Dim waitingonfieldlist As String
        Dim defaultvaluegrouping As String
    End Structure
    Friend gCascadeListProcessed, gCascadeListProcessedGroupings As String
    Friend gCascadeTopLevel As Boolean
    Friend gCascadeFieldTracking() As udtCascadeProcessingInfo
    Friend Structure udtDefaultValueLookupStrings
        Dim defaultvaluegrouping As String
        Dim destSubModule As udtSubModuleInfo
        Dim desttablename As String
        Dim lookuptablename As String
        Dim fieldforvalue As String
        Dim sourcetables As String
        Dim sourcefilter As String
        Dim sourcescratchdestfields As String
        Dim sourcescratchsourcefields As String
        Dim destscratchdestfields As String
        Dim destscratchdestfieldsdef As String
        Dim destscratchsourcefields As String
        Dim destjoinstring As String
        Dim sourcejoinstring As String
        Dim destsourcejoinstring As String
        Dim destsourcejoinfieldsnull As String
        Dim lookupjoinfields As String
        Dim lookupgroupbystring As String
        Dim sourcegroupbystring As String
        Dim forcedefaultfields As String
        Dim setdestfields As String
        Dim setdestfieldsdef As String
        Dim destfields As String
        Dim destfieldsdef As String
        Dim neednewlinestring As String
        Dim neednewlinestringdef As String
        Dim deftablejoinstring As String
        Dim destneedslineid As Boolean
        Dim destmatchonphase As Boolean
        Dim destmatchonseason As Boolean
    End Structure
    Friend Structure udtFieldDef
        Dim fieldname As String
        Dim fielddatatype As String
        Dim primarykey As Boolean
        Dim uniquefield As Long
        Dim allownull As Boolean
        Dim defaultvalue As String
    End Structure
    Friend gForcingAllDefaultsSourceTable As String
    Friend gForcingTripCountDefaultsSourceTable As String
    Friend gForcingNoNewEquipmentRecords As Boolean
    Friend gImportingDataFromFile, gNeedDefaultRecalc As Boolean
    Friend gMainSubmoduleOnPage As Long
    Friend gLastCellFocus As DataGridViewCell
    Friend gLastControlFocus As Control

    Friend gHighlightedFieldList As String = ","
    ''' <summary>
    ''' Filled by InitializeGlobals with each distinct non-empty name found in sysDropDownType's
    ''' DataFieldName1 to DataFieldName7 columns.
    ''' </summary>
    Friend gFieldsWithDependents As New List(Of String)
    Friend gDontHighlightList() As String

    Friend gIncreaseDensityFractionReduction As Double
    Friend gIncreaseDiversityFractionReduction As Double
    Friend gImproveWalkabilityDesignFractionReduction As Double
    Friend gImproveDestinationAccessibilityFractionReduction As Double
    Friend gIncreaseTransitAccessibilityFractionReduction As Double
    Friend gIntegrateBelowMarketRateHousingFractionReduction As Double
    Friend gLandUseTotalFractionReduction As Double
    Friend gImplementNEVNetworkFractionReduction As Double
    Friend gImprovePedestrianNetworkTotalFractionReduction As Double
    Friend gLimitParkingSupplySpaceFractionReduction As Double
    Friend gUnbundleParkingCostFractionReduction As Double
    Friend gOnStreetMarketPricingPriceFractionReduction As Double
    Friend gLimitParkingSupplyTotalFractionReduction As Double
    Friend gProvideBRTSystemFractionReduction As Double
    Friend gExpandTransitNetworkFractionReduction As Double
    Friend gIncreaseTransitFrequencyFractionReduction As Double
    Friend gTransitImprovementTotalFractionReduction As Double
    Friend gLandUseNSiteEnhancementTotalFractionReduction As Double
    Friend gEncourageTelecommutingPercentReduction As Double
    Friend gMarketCommuteTripReductionOptionFractionReduction As Double
    Friend gEmployeeVanpoolFractionReduction As Double
    Friend gCommuteVMTReduction As Double
    Friend gImplementSchoolBusProgramFractionReduction As Double
    Friend gTotalVMTReduction As Double
    Friend gLandUseIndex As Double

#End Region

    ''' <summary>
    ''' SQL expression that counts working days in a phase. datediff from '1900/1/1' modulo 7 gives
    ''' each date's position in a seven-day week, and subtracting that position moves the date back
    ''' to its week start. The count is whole weeks between the two week starts times NumDaysWeek (7
    ''' when null), minus the start position, plus the end position plus one, each capped at
    ''' NumDaysWeek. Example: with NumDaysWeek 5, a start at position 2 and an end at position 1 a
    ''' week later give 1*5-2+2=5. A blank start or end, or a result of 0 or less, yields 0.
    ''' </summary>
    Friend WeekdaySensitiveNumDaysCalcString As String = "case when coalesce(cast([PhaseStartDate] as nvarchar),'')='' or coalesce(cast([PhaseEndDate] as nvarchar),'')='' then 0 " & _
    "when coalesce(datediff(dd,dateadd(dd,-datediff(dd,'1900/1/1',[PhaseStartDate])%7,[PhaseStartDate]),dateadd(dd,-datediff(dd,'1900/1/1',[PhaseEndDate])%7,[PhaseEndDate]))/7*coalesce([NumDaysWeek],7)-case when " & _
    "datediff(dd,'1900/1/1',[PhaseStartDate])%7>coalesce([NumDaysWeek],7) then coalesce([NumDaysWeek],7) else datediff(dd,'1900/1/1',[PhaseStartDate])%7 end+case when datediff(dd,'1900/1/1',[PhaseEndDate])%7+1>coalesce" & _
     "([NumDaysWeek],7) then coalesce([NumDaysWeek],7) else datediff(dd,'1900/1/1',[PhaseEndDate])%7+1 end,0) > 0 then coalesce(datediff(dd,dateadd(dd,-datediff(dd,'1900/1/1',[PhaseStartDate])%7,[PhaseStartDate])," & _
     "dateadd(dd,-datediff(dd,'1900/1/1',[PhaseEndDate])%7,[PhaseEndDate]))/7*coalesce([NumDaysWeek],7)-case when datediff(dd,'1900/1/1',[PhaseStartDate])%7>coalesce([NumDaysWeek],7) then coalesce([NumDaysWeek],7) " & _
     "else datediff(dd,'1900/1/1',[PhaseStartDate])%7 end+case when datediff(dd,'1900/1/1',[PhaseEndDate])%7+1>coalesce([NumDaysWeek],7) then coalesce([NumDaysWeek],7) else datediff(dd,'1900/1/1',[PhaseEndDate])%7+1 end," & _
     "0) else 0 end"
    ''' <summary>
    ''' SQL expression giving a phase end date. NumDaysPhase is treated as 0 when null or negative,
    ''' and NumDaysWeek as 7 when null. It takes k = start position in its week (capped at
    ''' NumDaysWeek) + NumDaysPhase - 1. It then adds k/NumDaysWeek weeks plus k modulo NumDaysWeek
    ''' days to the start of that week. Example: NumDaysWeek 5, a start at position 0 and
    ''' NumDaysPhase 6 give k=5, so one week plus 0 days, the first day of the next week. A blank
    ''' start gives NULL.
    ''' </summary>
    Friend WeekdaySensitiveEndDateCalcString As String = "case when coalesce(cast([PhaseStartDate] as nvarchar),'')='' then NULL " & _
    "else dateadd(dd,(case when datediff(dd,'1900/1/1',[PhaseStartDate])%7>coalesce([NumDaysWeek],7) then coalesce([NumDaysWeek],7) else datediff(dd,'1900/1/1',[PhaseStartDate])%7 end+cast(case when coalesce([NumDaysPhase],0)<0 then 0 else coalesce([NumDaysPhase],0) end as int)-1)/coalesce([NumDaysWeek],7)*7+(case when " & _
    "datediff(dd,'1900/1/1',[PhaseStartDate])%7>coalesce([NumDaysWeek],7) then coalesce([NumDaysWeek],7) else datediff(dd,'1900/1/1',[PhaseStartDate])%7 end+cast(case when coalesce([NumDaysPhase],0)<0 then 0 else coalesce([NumDaysPhase],0) end as int)-1)%coalesce([NumDaysWeek],7),dateadd(dd,-datediff(dd,'1900/1/1',[PhaseStartDate])%7,[PhaseStartDate])) end"

    ''' <summary>
    ''' Returns pollutant short names in chemlist and display names in realnames, paired by index
    ''' from 1; index 0 is left empty.
    ''' </summary>
    Friend Sub GetFullChemList(ByRef chemlist() As String, ByRef realnames() As String)
        Dim maxidx As Long = 0
        ' The hard-coded list below is built first in arrays of size 16; the ReDim after the query
        ' discards it.
        ReDim chemlist(16)
        ReDim realnames(16)
        maxidx = maxidx + 1
        chemlist(maxidx) = "ROG"
        realnames(maxidx) = "Reactive Organic Gases (ROG)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "NOx"
        realnames(maxidx) = "Nitrogen Oxides (NOx)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "CO"
        realnames(maxidx) = "Carbon Monoxide (CO)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "SO2"
        realnames(maxidx) = "Sulfur Dioxide (SO2)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "PM10"
        realnames(maxidx) = "Particulate Matter 10µm (PM10)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "PM2_5"
        realnames(maxidx) = "Particulate Matter 2.5µm (PM2.5)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "PM10_FUG"
        realnames(maxidx) = "Fugitive PM10µm (PM10)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "PM25_FUG"
        realnames(maxidx) = "Fugitive PM2.5µm (PM2.5)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "TOG"
        realnames(maxidx) = "Total Organic Gases (TOG)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "Pb"
        realnames(maxidx) = "Lead (Pb)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "CO2_BIO"
        realnames(maxidx) = "Biogenic Carbon Dioxide (CO2)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "CO2_NBIO"
        realnames(maxidx) = "Non-Biogenic Carbon Dioxide (CO2)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "CO2"
        realnames(maxidx) = "Carbon Dioxide (CO2)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "CH4"
        realnames(maxidx) = "Methane (CH4)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "N2O"
        realnames(maxidx) = "Nitrous Oxide (N2O)"
        maxidx = maxidx + 1
        chemlist(maxidx) = "CO2E"
        realnames(maxidx) = "CO2 Equivalaent GHGs (CO2e)"

        ' The arrays are resized to the lkpPollutants row count and refilled in DisplayOrder, so
        ' that table decides the final list; with no rows only the empty index 0 remains.
        Dim tmptbl As New DataTable
        Dim tmpsql As String = "select * from lkpPollutants order by DisplayOrder"
        queries.RunQuery(tmpsql, tmptbl)
        ReDim chemlist(tmptbl.Rows.Count)
        ReDim realnames(tmptbl.Rows.Count)
        maxidx = 0
        For Each rw As DataRow In tmptbl.Rows
            maxidx = maxidx + 1
            chemlist(maxidx) = rw("shortname")
            realnames(maxidx) = rw("pollutantdisplayname")
        Next
    End Sub
    ''' <summary>
    ''' Must run before InitializeGlobals. The program ends here when the file is in use and cannot
    ''' be deleted, when the definition-file build returns False, or when any exception reaches the
    ''' outer Catch, whose message shows the exception text.
    ''' </summary>
    Friend Sub InitializeDB()
        Dim engine As New SqlServerCe.SqlCeEngine
        Dim RebuildDatabase As Boolean

        Dim i As Long
        Dim tmpconnstr As String
        Dim chk As New DataTable
        Dim tmpsql As String
        Dim tmparry() As String

        Try
            filehandling = New clsFileHandling
            xl = New clsExcelFileHandling
            datagridhandling = New clsDataGridHandling
            calcs = New clsCalculations
            queries = New clsQueries
            reports = New clsReporting
            gEncrypt = New clsEncryption

            ' Finds the folder holding CalEEMod.sdf from the startup path: every "bin\" and
            ' "Debug\" is removed and the trailing backslash dropped. For example,
            ' C:\App\bin\Debug\ becomes C:\App. SetData makes this the DataDirectory value that
            ' ADO.NET substitutes for |DataDirectory| in connection strings.
            gDataDirectory = Application.StartupPath()
            If Right(gDataDirectory, 1) <> "\" Then
                gDataDirectory = gDataDirectory & "\"
            End If
            gDataDirectory = Replace(Replace(gDataDirectory, "bin\", ""), "Debug\", "")
            gDataDirectory = Left(gDataDirectory, InStrRev(gDataDirectory, "\") - 1)
            AppDomain.CurrentDomain.SetData("DataDirectory", gDataDirectory)

            conn.ConnectionString = My.Settings.CalEEModConnectionString
            ' Copies the connection string, leaving out empty segments and any segment starting
            ' with "password" in any case, then swaps CalEEMod for CalEEModInstall in the copy.
            tmparry = Split(conn.ConnectionString, ";")
            tmpconnstr = ""
            For i = 0 To UBound(tmparry)
                If LCase(Left(Trim(tmparry(i)), 8)) <> "password" And Trim(tmparry(i)) <> "" Then
                    tmpconnstr = tmpconnstr & tmparry(i) & ";"
                End If
            Next
            tmpconnstr = Replace(tmpconnstr, "CalEEMod", "CalEEModInstall")
            'check if dbfile exists
            'if it does exist open and check if default recalcs have been done
            If Not File.Exists(gDataDirectory & "\CalEEMod.sdf") Then
                'rebuild db
                RebuildDatabase = True
            Else
                ' Any failure while opening or querying the existing file closes the connection
                ' and forces a rebuild.
                Try
                    conn.Open()
                    ' With no success row >= 1 creation never finished, and the database is rebuilt.
                    ' With none >= 3 only the default calculations are redone, and a row = 2 also sets
                    ' gImportingDataFromFile.
                    tmpsql = "select success from sysSuccessfullyCreated where success>=1"
                    queries.RunQuery(tmpsql, chk)
                    If chk.Rows.Count = 0 Then
                        'rebuild db - something failed with install process
                        RebuildDatabase = True
                    Else
                        tmpsql = "select success from sysSuccessfullyCreated where success>=3"
                        queries.RunQuery(tmpsql, chk)
                        If chk.Rows.Count = 0 Then
                            MsgBox("Database default calculations were interrupted.  The program must recalculate.")
                            gNeedDefaultRecalc = True
                            tmpsql = "select success from sysSuccessfullyCreated where success=2"
                            queries.RunQuery(tmpsql, chk)
                            gImportingDataFromFile = chk.Rows.Count <> 0
                        End If
                    End If
                Catch ex As Exception
                    conn.Close()
                    RebuildDatabase = True
                End Try
                ' A rebuild needs the old file gone; if Kill fails the program ends.
                If RebuildDatabase = True Then
                    'file is probably locked because it is in use.  try to delete it first just to make sure.
                    Try
                        Kill(gDataDirectory & "\CalEEMod.sdf")
                    Catch
                        MsgBox("Database is missing or corrupt but it is in use and so can't be fixed.  Cannot continue.")
                        End
                    End Try
                End If
            End If
            If RebuildDatabase = True Then
                ' Creates an empty database at the location in conn's connection string, then
                ' opens it so the schema can be built into it.
                engine.LocalConnectionString = conn.ConnectionString
                engine.CreateDatabase()
                conn.Open()

                'recreate db from design document
                MsgBox("Database is missing or corrupt.  Please select a definition file.")
                ' The user picks a definition file; a False result ends the program.
                If filehandling.CreateDBFromDesignDocument() = False Then
                    MsgBox("Cannot continue without a database.")
                    End
                End If

                ' A new database always needs its defaults calculated, so gNeedDefaultRecalc is
                ' set here as well as after an interrupted creation.
                queries.AssignPhaseNumbers()
                gNeedDefaultRecalc = True
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.ToString & ".  Cannot continue without a database.") 'if deletion of file fails we can't continue
            End
        End Try
    End Sub
    ''' <summary>
    ''' Looks up controls on frmMain by names built from sysSubModule: ModuleX, TabX, SubModuleX and
    ''' DataGridX, with an Annual, Summer or Winter suffix for seasonal grids. Running it again
    ''' rebuilds gSubModule, but gFieldsWithDependents only gains names it does not already hold.
    ''' </summary>
    Public Sub InitializeGlobals()
        Dim i As Long
        Dim tmpj As Long
        Dim tmptbl As New DataTable
        Dim tmpcharlinetbl As New DataTable
        Dim tmpsql As String
        Dim rw As DataRow
        Dim tmparr() As String
        Dim tmpsub As String
        Dim TableNameWithoutPrefix As String
        Dim sidx As Long
        gProjectFileName = ""

        ' The default phase is the earliest by start date, then PhaseNumber, then LineID. With no
        ' phases the name is empty, and & "" turns a DBNull name into an empty string.
        tmpsql = "select LineID,PhaseName from tblConstructionPhase order by PhaseStartDate,PhaseNumber,LineID"
        queries.RunQuery(tmpsql, tmptbl)
        If tmptbl.Rows.Count > 0 Then
            gPhaseName = tmptbl.Rows(0)("PhaseName") & ""
        Else
            gPhaseName = ""
        End If
        gSeason = "A"

        queries.GetListOfNonHighlightableFields()

        tmpsql = "select * from sysSubModule order by SubModuleID"
        queries.RunQuery(tmpsql, tmptbl)
        ' Sized to the row count, so entries run from 1 to the count, and i tracks the current
        ' one.
        ReDim gSubModule(tmptbl.Rows.Count)
        ReDim gActiveSubModules(0)
        i = 0
        For Each rw In tmptbl.Rows
            i = i + 1
            gSubModule(i).SubModuleID = Val(rw("SubModuleID") & "")
            gSubModule(i).DataTableName = rw("DataTableName") & ""
            gSubModule(i).SubModuleName = rw("SubModuleName") & ""
            gSubModule(i).HelpFilePageNumber = Val(rw("HelpFilePageNumber") & "")
            gSubModule(i).RequiresSeason = ForceBoolean(rw("RequiresSeason"))
            gSubModule(i).RequiresPhase = ForceBoolean(rw("RequiresPhase"))
            gSubModule(i).FiltersByPhase = ForceBoolean(rw("FiltersByPhase"))
            gSubModule(i).RequiresLandUse = ForceBoolean(rw("RequiresLandUse"))
            gSubModule(i).HasRemarks = ForceBoolean(rw("HasRemarks"))
            gSubModule(i).HasChemicalCalculations = ForceBoolean(rw("HasChemicalCalculations"))
            gSubModule(i).UserCanAddToTable = ForceBoolean(rw("UserCanAddToTable"))
            gSubModule(i).SortFields = rw("SortFields") & ""
            gSubModule(i).Season = gSeason 'All submodules get one of these, not just the ones that need it, to help with datagrid widths
            gSubModule(i).PhaseName = gPhaseName
            ' Looks up ModuleName and the table name with "tbl" removed; these form the control
            ' names searched on frmMain.
            tmpsql = "select ModuleName,replace(datatablename,'tbl','') as SubModuleName from sysSubModule where datatablename='" & gSubModule(i).DataTableName & "'"
            queries.RunQuery(tmpsql, tmpcharlinetbl)
            ' Any failed lookup, including a table with no matching row, drops into the empty
            ' Catch and leaves the rest of this entry's control fields unset.
            Try
                ' Submodules of the Traffic module go on the ModuleMitigation tab page; other
                ' modules use their own ModuleX page.
                gSubModule(i).TabPageToShow = frmMain.GetControlByName("Module" & IIf(tmpcharlinetbl.Rows(0)("ModuleName") = "Traffic", "Mitigation", tmpcharlinetbl.Rows(0)("ModuleName")))
                gSubModule(i).SubTabControlToShow = frmMain.GetControlByName("Tab" & tmpcharlinetbl.Rows(0)("ModuleName"))
                gSubModule(i).SubTabPageToShow = frmMain.GetControlByName("SubModule" & tmpcharlinetbl.Rows(0)("SubModuleName"))
                ' Seasonal submodules get three grids at indices 1 to 3, for Annual, Summer and
                ' Winter; others get one grid at index 1. Index 0 is never filled.
                If gSubModule(i).RequiresSeason Then
                    ReDim gSubModule(i).SuccessfullyLoadedGrid(3)
                    ReDim gSubModule(i).DataGrid(3)
                    gSubModule(i).DataGrid(1) = frmMain.GetControlByName("DataGrid" & tmpcharlinetbl.Rows(0)("SubModuleName") & "Annual")
                    gSubModule(i).DataGrid(2) = frmMain.GetControlByName("DataGrid" & tmpcharlinetbl.Rows(0)("SubModuleName") & "Summer")
                    gSubModule(i).DataGrid(3) = frmMain.GetControlByName("DataGrid" & tmpcharlinetbl.Rows(0)("SubModuleName") & "Winter")
                Else
                    ReDim gSubModule(i).SuccessfullyLoadedGrid(1)
                    ReDim gSubModule(i).DataGrid(1)
                    gSubModule(i).DataGrid(1) = frmMain.GetControlByName("DataGrid" & tmpcharlinetbl.Rows(0)("SubModuleName"))
                End If
                ' Tag stores the gSubModule index so each grid can be traced back to its entry;
                ' grids that were not found are skipped.
                For tmpj = 1 To UBound(gSubModule(i).DataGrid)
                    If Not gSubModule(i).DataGrid(tmpj) Is Nothing Then
                        gSubModule(i).DataGrid(tmpj).Tag = i
                    End If
                Next
            Catch
            End Try

            ' HasLineID is set when a LineID field is defined, and HasDefaultTable when any field
            ' names a default method.
            tmpsql = "select * from sysSubModuleFields where submoduleid=" & gSubModule(i).SubModuleID & " and datafieldname='LineID'"
            queries.RunQuery(tmpsql, tmpcharlinetbl)
            gSubModule(i).HasLineID = tmpcharlinetbl.Rows.Count > 0
            tmpsql = "select * from sysSubModuleFields where submoduleid=" & gSubModule(i).SubModuleID & " and coalesce(defaultmethodname,'')<>''"
            queries.RunQuery(tmpsql, tmpcharlinetbl)
            gSubModule(i).HasDefaultTable = tmpcharlinetbl.Rows.Count > 0
        Next
        ' Runs only after every entry exists, because SubModulesToShowOnTab refers to other
        ' submodules by index. tmpsub is a comma-led list of table names, without "tbl", for the
        ' submodules shown together on this one's tab.
        For i = 1 To UBound(gSubModule)
            'figure out lists of which sub grids are to be on the mitigation tab
            tmpsub = "," & Replace(gSubModule(i).DataTableName, "tbl", "")
            TableNameWithoutPrefix = Replace(gSubModule(i).DataTableName, "tbl", "")
            ' ProjectCharacteristics and Pollutants share a tab and the same hidden-field list.
            ' LandUse puts ProjectCharacteristics first and lists every one of its fields except
            ' the four in the Case. EnergyUse lists all of them except
            ' UsingHistoricalEnergyUseData.
            If TableNameWithoutPrefix = "ProjectCharacteristics" Then
                tmpsub = tmpsub & ",Pollutants"
                gSubModule(i).NotActuallyShowingList = ",TotalPopulation,TotalEmployment,TotalLotAcreage,WorkerTripFactor,UsingHistoricalEnergyUseData"
            ElseIf TableNameWithoutPrefix = "Pollutants" Then
                tmpsub = ",ProjectCharacteristics" & tmpsub
                gSubModule(i).NotActuallyShowingList = ",TotalPopulation,TotalEmployment,TotalLotAcreage,WorkerTripFactor,UsingHistoricalEnergyUseData"
            ElseIf TableNameWithoutPrefix = "LandUse" Then
                tmpsql = "select * from sysSubModuleFields inner join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where datatablename='tblProjectCharacteristics'"
                queries.RunQuery(tmpsql, tmpcharlinetbl)
                For Each rw In tmpcharlinetbl.Rows
                    Select Case rw("DataFieldName")
                        Case "TotalPopulation", "TotalEmployment", "TotalLotAcreage", "WorkerTripFactor"
                        Case Else
                            gSubModule(i).NotActuallyShowingList = gSubModule(i).NotActuallyShowingList & "," & rw("DataFieldName")
                    End Select
                Next
                tmpsub = ",ProjectCharacteristics" & tmpsub
            ElseIf TableNameWithoutPrefix = "EnergyUse" Then
                tmpsql = "select * from sysSubModuleFields inner join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where datatablename='tblProjectCharacteristics'"
                queries.RunQuery(tmpsql, tmpcharlinetbl)
                For Each rw In tmpcharlinetbl.Rows
                    Select Case rw("DataFieldName")
                        Case "UsingHistoricalEnergyUseData"
                        Case Else
                            gSubModule(i).NotActuallyShowingList = gSubModule(i).NotActuallyShowingList & "," & rw("DataFieldName")
                    End Select
                Next
                tmpsub = ",ProjectCharacteristics" & tmpsub
            ElseIf TableNameWithoutPrefix = "Woodstoves" Then
                tmpsub = tmpsub & ",Fireplaces"
            ElseIf TableNameWithoutPrefix = "ConstEquipMitigation" Then
                tmpsub = tmpsub & ",ConstDustMitigation"
            ElseIf TableNameWithoutPrefix = "EnergyMitigation" Then
                tmpsub = tmpsub & ",ApplianceMitigation"
            End If

            ' The leading comma leaves element 0 empty, so names start at 1. Example: Woodstoves
            ' gives ",Woodstoves,Fireplaces", so entries 1 and 2 hold the indices of Woodstoves
            ' and Fireplaces.
            tmparr = Split(tmpsub, ",")
            ReDim Preserve gSubModule(i).SubModulesToShowOnTab(UBound(tmparr))
            For tmpj = 1 To UBound(tmparr)
                ' Linear search by table name; GoTo leaves the loop with sidx on the match. With
                ' no match the For ends with sidx one past the last index, a message box shows,
                ' and that value is still stored.
                For sidx = 1 To UBound(gSubModule)
                    If Replace(gSubModule(sidx).DataTableName, "tbl", "") = tmparr(tmpj) Then
                        GoTo found
                    End If
                Next
found:
                If sidx > UBound(gSubModule) Then
                    MsgBox("Error")
                End If
                gSubModule(i).SubModulesToShowOnTab(tmpj) = sidx
            Next
        Next


        ' Each sysDropDownType row names up to g_MAX_FIELD_INDEX_NUMBER fields; blank ones are
        ' skipped.
        tmpsql = "select * from sysDropDownType"
        queries.RunQuery(tmpsql, tmptbl)
        For Each rw In tmptbl.Rows
            For i = 1 To g_MAX_FIELD_INDEX_NUMBER
                If rw("DataFieldName" & i) & "" <> "" Then
                    If gFieldsWithDependents.Contains(rw("DataFieldName" & i)) = False Then
                        gFieldsWithDependents.Add(rw("DataFieldName" & i))
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' True only when the value's text is "1" or "true" in any case, so a Boolean True passes.
    ''' DBNull and Nothing become "" and give False, as do "0", "yes" and any other value.
    ''' </summary>
    Public Function ForceBoolean(ByVal x As Object) As Boolean
        Return (x & "" = "1" Or LCase(x & "") = "true")
    End Function


End Module
