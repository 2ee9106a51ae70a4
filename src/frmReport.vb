''' <summary>
''' Builds and shows the emissions report in a report viewer, choosing a non-mitigation or a
''' mitigation layout from gReportType when the form loads. Each path loads an RDLC definition from
''' gDataDirectory, creates named tables in the shared dsReportDataSet, hands each table with its
''' query to queries.RunQuery, registers the tables as report data sources and sets report
''' parameters before RefreshReport renders. Helpers append computed rows to
''' rptReportGenericEmissions after it is queried and before it is registered, while others build
''' new tables for changed default values and fugitive-dust reductions. The three
''' CalculatePercentReduction overloads supply the ratios: the first scaled to percent, the other
''' two as fractions.
''' </summary>
Public Class frmReport
    'declare dataset
    Friend dsReportDataSet As DataSet = New DataSet
    ''' <summary>
    ''' Calls reports.ClearAllReportTables and then reports.LoadAllReportTables, in that order,
    ''' before either load path queries the rpt tables. It then hands off to one of two paths, each
    ''' of which loads its own data, sets parameters and renders.
    ''' </summary>
    Private Sub frmReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'declare localreport object that will run this in
        Dim lr As Microsoft.Reporting.WinForms.LocalReport = rptReport.LocalReport

        'declare report paramters
        Dim rptParam(4) As Microsoft.Reporting.WinForms.ReportParameter

        Try
            ' DoEvents lets pending window messages such as painting run before the long
            ' synchronous load blocks the UI thread. The wait cursor set next is switched back to
            ' the arrow by the chosen load path just before it refreshes the report.
            Application.DoEvents()
            Cursor.Current = Cursors.WaitCursor
            ' The clear call must come before the load call, and both must come before any query
            ' below, because the load paths read whatever the rpt tables hold at this point.
            reports.ClearAllReportTables()
            reports.LoadAllReportTables()

            'determine if this is a mitigation report or not - expand function properly
            If gReportType = "M" Then
                ' Only the value "M" selects the mitigation layout; any other value of gReportType
                ' falls through to the non-mitigation layout.
                LoadMitigationReport()
            Else
                LoadNonMitigationReport()
            End If
        Catch ex As Exception
            ' Catches exceptions from the table-loading calls. Both load paths catch their own
            ' exceptions, so an error inside them shows its own message box and does not reach
            ' this handler.
            MsgBox(ex.Message, vbOKOnly + vbCritical)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the non-mitigation report: one main definition plus eleven subreports that all use
    ''' the same emissions subreport file, the tables the main report binds to, a default-values
    ''' table, three acreages and a coating summary read from input tables, and extra computed rows
    ''' in the generic emissions table. All subreports get their data through
    ''' SubreportProcessingEventHandler, which this method attaches before rendering.
    ''' </summary>
    Friend Sub LoadNonMitigationReport()
        'declarations
        Dim lr As Microsoft.Reporting.WinForms.LocalReport = rptReport.LocalReport
        Dim strQuery As String
        Dim rptParam(5) As Microsoft.Reporting.WinForms.ReportParameter
        Dim strReader As IO.FileStream
        Dim hasDemolition As Boolean
        Dim ArchitecturalCoatingText As String

        Try
            'the report is posted in pieces because the paper report is too wide to fit on a print page.  display all of pieces together in the report viewer.

            'Chart A1 - Overall Construction (Unmitigated) (tons)
            strReader = New IO.FileStream(gDataDirectory & "\ReportMain.rdlc", IO.FileMode.Open)
            ' The main definition is loaded first; each subreport definition loaded next is
            ' registered under a subreport name, and LocalReport matches that name against the
            ' subreport items in ReportMain.rdlc, so each name here must exist there.
            lr.LoadReportDefinition(strReader)
            strReader.Close()
            'sub sections
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            ' Each subreport name gets its own newly opened stream of the same
            ' ReportEmissionsSub.rdlc file, so all eleven subreport sections share one layout;
            ' each stream is closed right after its load.
            lr.LoadSubreportDefinition("subOverallConstruction", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subOverallOperational", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subOverallVegetation", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subConstructionDetail", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subMobileDetail", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subEnergyDetail", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subAreaDetail", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subWaterDetail", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subWasteDetail", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subVegetation", strReader)
            strReader.Close()
            strReader = New IO.FileStream(gDataDirectory & "\ReportEmissionsSub.rdlc", IO.FileMode.Open)
            lr.LoadSubreportDefinition("subOperationalOffRoad", strReader)
            strReader.Close()

            'add dataset to report

            'rptReportMain
            strQuery = "select * from rptReportMain"
            ' Each block below follows one pattern: Tables.Add creates an empty table with the
            ' given name and returns it, RunQuery receives the query and that table, and the table
            ' is then looked up by the same name to build the data source.
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportMain"))

            ' The first argument is the dataset name the report definition binds to; LocalReport
            ' matches data sources by that name, so renaming either side breaks the binding.
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportMain", dsReportDataSet.Tables("rptReportMain")))

            'rptLandUse
            strQuery = "select * from rptLandUse"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptLandUse"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptLandUse", dsReportDataSet.Tables("rptLandUse")))

            'rptTripType
            strQuery = "select * from rptTripType"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripType"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripType", dsReportDataSet.Tables("rptTripType")))

            'rptTripSummary
            strQuery = "select * from rptTripSummary"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripSummary"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripSummary", dsReportDataSet.Tables("rptTripSummary")))

            'rptComments
            strQuery = "select * from rptComments"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptComments"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptComments", dsReportDataSet.Tables("rptComments")))

            'rptConstructionPhase
            strQuery = "select * from rptConstructionPhase"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptConstructionPhase"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptConstructionPhase", dsReportDataSet.Tables("rptConstructionPhase")))

            'rptOffRoadEquipment
            strQuery = "select * from rptOffRoadEquipment"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptOffRoadEquipment"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptOffRoadEquipment", dsReportDataSet.Tables("rptOffRoadEquipment")))

            'rptTripsAndVMT
            strQuery = "select * from rptTripsAndVMT"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripsAndVMT"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripsAndVMT", dsReportDataSet.Tables("rptTripsAndVMT")))

            'rptDemolition
            strQuery = "select * from rptDemolition"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptDemolition"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptDemolition", dsReportDataSet.Tables("rptDemolition")))

            'tblVehicleEF
            strQuery = "select * from tblVehicleEF where EmissionType = 'FleetMix' "
            ' Only rows whose EmissionType is 'FleetMix' are loaded from tblVehicleEF, so the
            ' report sees no other emission type from that table.
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblVehicleEF"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblVehicleEF", dsReportDataSet.Tables("tblVehicleEF")))

            'tblOperationalOffRoadEquipment
            strQuery = "select * from tblOperationalOffRoadEquipment "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblOperationalOffRoadEquipment"))

            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblOperationalOffRoadEquipment", dsReportDataSet.Tables("tblOperationalOffRoadEquipment")))

            'create a dataset for tblDefaultValues
            FillDefaultValuesTable(dsReportDataSet.Tables.Add("tblDefaultValues"))

            ' The table registered here was created and filled just above by
            ' FillDefaultValuesTable, which adds its own four columns and lists only the input
            ' values that differ from their defaults.
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblDefaultValues", dsReportDataSet.Tables("tblDefaultValues")))

            Dim sitePrepAcres As Double
            'tblGrading - site preparation phase
            strQuery = "select * from tblGrading where PhaseName = 'Site Preparation' "
            ' Site preparation rows go into a table named tblSitePrepGrading so that the name
            ' tblGrading stays free for the grading-phase query next; both queries read the
            ' database table tblGrading and differ only by PhaseName.
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblSitePrepGrading"))

            sitePrepAcres = 0
            If dsReportDataSet.Tables("tblSitePrepGrading").Rows.Count > 0 Then
                sitePrepAcres = Convert.ToDouble(dsReportDataSet.Tables("tblSitePrepGrading").Rows(0).Item("AcresOfGrading"))
            End If

            Dim gradingAcres As Double
            'tblGrading - grading phase
            strQuery = "select * from tblGrading where PhaseName = 'Grading' "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblGrading"))

            gradingAcres = 0
            ' Same rule as site preparation: first Grading row only, 0 when that phase has no row.
            If dsReportDataSet.Tables("tblGrading").Rows.Count > 0 Then
                gradingAcres = Convert.ToDouble(dsReportDataSet.Tables("tblGrading").Rows(0).Item("AcresOfGrading"))
            End If

            'tblPaving
            strQuery = "select * from tblPaving "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblPaving"))

            Dim paving As Double = 0
            ' ParkingLotAcreage comes from the first tblPaving row only; with no rows the
            ' pParkingLotAcres parameter is sent as "0".
            If dsReportDataSet.Tables("tblPaving").Rows.Count > 0 Then
                paving = Convert.ToDouble(dsReportDataSet.Tables("tblPaving").Rows(0).Item("ParkingLotAcreage"))
            End If

            'tblArchitecturalCoating
            strQuery = "select * from tblArchitecturalCoating "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblArchitecturalCoating"))

            Dim ResidentialInterior As Double = 0
            Dim ResidentialExterior As Double = 0
            Dim NonResidentialInterior As Double = 0
            Dim NonResidentialExterior As Double = 0

            ' The four coating areas default to 0 and the text is formatted whether or not
            ' tblArchitecturalCoating has rows, so the parameter always gets a full sentence. The
            ' n0 format rounds to whole numbers with group separators in the current culture, e.g.
            ' 12345.6 becomes 12,346 under en-US.
            ArchitecturalCoatingText = String.Empty

            If dsReportDataSet.Tables("tblArchitecturalCoating").Rows.Count > 0 Then
                ResidentialInterior = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Residential_Interior"))
                ResidentialExterior = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Residential_Exterior"))
                NonResidentialInterior = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Nonresidential_Interior"))
                NonResidentialExterior = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Nonresidential_Exterior"))
            End If

            'this is the text created at end of worksheet in xls.  same text needs to show below chart G3 (Construction Phases - Detail (Unmitigated)) in pdf format
            ArchitecturalCoatingText = String.Format("Residential Indoor: {0:n0}; Residential Outdoor: {1:n0}; Non-Residential Indoor: {2:n0}; Non-Residential Outdoor: {3:n0} (Architectural Coating – sqft)", ResidentialInterior, ResidentialExterior, NonResidentialInterior, NonResidentialExterior)

            'rptReportGenericEmissions - view name = viewRptReportGenericEmissions
            strQuery = "select * from rptReportGenericEmissions"
            ' This table feeds both the main report and every subreport, and the computed rows
            ' added below go into this same table, so it must be queried before those helpers run.
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportGenericEmissions"))

            hasDemolition = False
            ' hasDemolition is true when any SectionHeader contains Demolition anywhere, since the
            ' pattern has wildcards on both sides, e.g. 'Phase Demolition Detail' matches. An
            ' empty table leaves it False without running the Select.
            If dsReportDataSet.Tables("rptReportGenericEmissions").Rows.Count > 0 Then
                hasDemolition = (dsReportDataSet.Tables("rptReportGenericEmissions").Select("SectionHeader like '%Demolition%'").Count > 0)
            End If

            'add in calculated percent reduction row
            Call CreatePercentReductionRow("21")
            ' Adds reduction rows for report numbers 21 and 22, tagged 21PR and 22PR; neither
            ' number is in CreatePercentReductionRow's description list, so both rows get no
            ' RowDescription. The 22 row is computed before
            ' CreateOverallOperationalMitigatedOffRoad adds its 22-season-M copies, so its
            ' mitigated sums do not include those copies.
            Call CreatePercentReductionRow("22")
            'add in calculated mitigated offroad row
            Call CreateOverallOperationalMitigatedOffRoad()
            ' The table is registered only after every computed row has been added; the event
            ' handler attached next hands this same table object to each subreport.
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportGenericEmissions", dsReportDataSet.Tables("rptReportGenericEmissions")))
            ' SubreportProcessing fires for each subreport instance while the report is processed,
            ' and a subreport gets no data unless the handler supplies it. Only this path attaches
            ' the handler, since the mitigation path loads no subreports.
            AddHandler lr.SubreportProcessing, AddressOf SubreportProcessingEventHandler


            'Because of the way the report renders we do not set any mit parameters here, those measures with sub reports as the code above handles that.
            rptParam(0) = New Microsoft.Reporting.WinForms.ReportParameter("pSeason", gSeason)
            ' Report parameters are strings. Double.ToString uses the current culture, so the
            ' decimal separator in the three acreages follows the machine settings, and
            ' pHasDemolition becomes "True" or "False".
            rptParam(1) = New Microsoft.Reporting.WinForms.ReportParameter("pSitePrepAcres", sitePrepAcres.ToString)
            rptParam(2) = New Microsoft.Reporting.WinForms.ReportParameter("pGradingAcres", gradingAcres.ToString)
            rptParam(3) = New Microsoft.Reporting.WinForms.ReportParameter("pParkingLotAcres", paving.ToString)
            rptParam(4) = New Microsoft.Reporting.WinForms.ReportParameter("pArchitecturalCoating", ArchitecturalCoatingText)
            rptParam(5) = New Microsoft.Reporting.WinForms.ReportParameter("pHasDemolition", hasDemolition.ToString)

            ' The parameter names must match parameters declared in ReportMain.rdlc for these
            ' values to reach the report.
            lr.SetParameters(rptParam)

            Cursor.Current = Cursors.Arrow
            ' RefreshReport processes and renders with the definitions, data sources and
            ' parameters set above; subreport data is requested from the handler during that
            ' processing.
            Me.rptReport.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the given table with one row per input value that differs from its default. It lists
    ''' every database table whose name starts with def through information_schema, maps each defX
    ''' table and DefaultY column to tblX and Y, and runs one comparison query per column into a
    ''' scratch table. Tables with a LineID column are compared row by row on LineID and their
    ''' values are formatted; the other def tables are handled in a second pass with an inequality
    ''' join and unformatted values.
    ''' </summary>
    Friend Sub FillDefaultValuesTable(ByVal table As DataTable)
        Dim row As DataRow
        Dim ColumnName As String
        Dim TableName As String
        Dim defaultTableRows() As DataRow
        Dim tempDefaultRows() As DataRow
        Dim tempColumnItems() As DataRow
        Dim strSQL As String
        Dim defaultTableList As New List(Of String)

        'columns of the default values table
        table.Columns.Add("TableName", GetType(String))
        ' All four columns are strings, so dates and numbers are turned into display text before
        ' storing; TableName holds the tbl name, not the def name.
        table.Columns.Add("ColumnName", GetType(String))
        table.Columns.Add("DefaultValue", GetType(String))
        table.Columns.Add("Value", GetType(String))

        'add a temp table to pump query results through, we can then setup our data into the default values table from here
        dsReportDataSet.Tables.Add("tblTempDefaultValues")
        'fill datatable with DEFAULT tables and LineID columns
        strSQL = "SELECT table_name, column_name FROM information_schema.COLUMNS WHERE TABLE_NAME LIKE 'def%' ORDER BY table_name "
        ' tblTempDefaultValues, added just before, is the single scratch table every per-column
        ' query below is given. This query returns one row per column of every table whose name
        ' matches def%, ordered by table name, and both passes read from its result.
        queries.RunQuery(strSQL, dsReportDataSet.Tables.Add("tblDefaultTables"))

        'for each table that has a LineID column
        defaultTableRows = dsReportDataSet.Tables("tblDefaultTables").Select("column_name = 'LineID'")
        ' First pass covers only tables that have a LineID column, one schema row each; the name
        ' is remembered so the second pass skips that table.
        For x As Integer = 0 To defaultTableRows.Length - 1
            'get the table names that need to be pulled to get the default values (note the fields + the number of them can change with the table)
            TableName = defaultTableRows(x).Item("table_name").ToString

            ' Stores the def name before TableName is reassigned to the tbl name in the loop
            ' below.
            defaultTableList.Add(TableName)

            'since we arent going into a specific table but instead all fields as we get the values out of the def table, say we want where Lineid = 2, BuildingType = T, NumDwelling = 1 from rptTripEntry, all we will really know is that we want LineID to equal 2, we need the where clause to consist of all those equality conditions
            'for each column in the defaults table
            tempDefaultRows = dsReportDataSet.Tables("tblDefaultTables").Select("table_name = '" & TableName & "' AND column_name <> 'LineID'")
            ' Walks the non-LineID columns of the current def table. TableName is reassigned
            ' inside this loop to the tbl name, while defaultTableRows(x) still supplies the def
            ' name for the FROM clause.
            For y As Integer = 0 To tempDefaultRows.Length - 1
                'get the table name, replace the tbl wiht def, this gives the table name to pull the default values AND  the table name with the values from the input table (most of the time different), 
                TableName = tempDefaultRows(y).Item("table_name").ToString.Replace("def", "tbl")
                'column name
                ColumnName = tempDefaultRows(y).Item("column_name").ToString.Replace("Default", "")
                ' Example: table defLandUse with column DefaultLotAcreage maps to tblLandUse and
                ' LotAcreage. Replace swaps every occurrence and is case-sensitive, so def or
                ' Default elsewhere in a name is changed too. This check catches a column that
                ' only becomes LineID once Default is removed.
                If ColumnName <> "LineID" Then
                    'pump values of default table and values table into a temp table (cant cope all to default values table as it already has values in it, unless there is possibly data in tempColumn1, we are replacing the column name Default with blank when assigning the column header
                    strSQL = "SELECT '" & TableName & "' AS TableName, '" & ColumnName & "' AS ColumnName, Default" & ColumnName & " AS DefaultValue, " & ColumnName & " AS Value " & _
                        "FROM " & defaultTableRows(x).Item("table_name").ToString & " AS def " & _
                        "INNER JOIN " & TableName & " AS tbl " & _
                            "ON def.lineID = tbl.lineID " & _
                        "WHERE default" & ColumnName & " != " & ColumnName
                    ' Pairs the def and tbl rows with the same lineID and keeps only pairs where
                    ' DefaultY differs from Y; under SQL comparison rules a NULL on either side
                    ' makes != unknown, so such pairs are not returned. Aliasing the columns to
                    ' DefaultValue and Value lets the loop below read any table's result by the
                    ' same names.
                    queries.RunQuery(strSQL, dsReportDataSet.Tables("tblTempDefaultValues"))

                    ' Select() with no filter returns every row the scratch table holds at this
                    ' point, as an array fixed before output rows are added.
                    tempColumnItems = dsReportDataSet.Tables("tblTempDefaultValues").Select()
                    For z As Integer = 0 To tempColumnItems.Length - 1
                        'add a new row to the default values table
                        row = table.NewRow
                        row("TableName") = TableName
                        row("ColumnName") = ColumnName

                        ' DefaultValue is converted by type: DBNull becomes an empty string, a
                        ' Date uses the general date format, a String is copied as is, and
                        ' anything else is treated as a number.
                        If tempColumnItems(z).Item("DefaultValue") Is DBNull.Value Then
                            row("DefaultValue") = String.Empty
                        ElseIf TypeOf (tempColumnItems(z).Item("DefaultValue")) Is Date Then
                            row("DefaultValue") = FormatDateTime(CDate(tempColumnItems(z).Item("DefaultValue")), vbGeneralDate)
                        ElseIf TypeOf (tempColumnItems(z).Item("DefaultValue")) Is String Then
                            row("DefaultValue") = tempColumnItems(z).Item("DefaultValue")
                        Else
                            ' Numbers strictly between 0 and 0.01 use exponential notation with
                            ' four decimals, e.g. 0.00123 becomes 1.2300e-003; all others,
                            ' including 0 and negatives, use two decimals, e.g. 1234.567 becomes
                            ' 1,234.57 under en-US. IIf evaluates both formatting calls before
                            ' picking one.
                            row("DefaultValue") = IIf(tempColumnItems(z).Item("DefaultValue") > 0 And tempColumnItems(z).Item("DefaultValue") < 0.01, _
                                                     Format(tempColumnItems(z).Item("DefaultValue"), "e4"), FormatNumber(tempColumnItems(z).Item("DefaultValue"), 2))
                        End If

                        ' Value follows the same conversion rules as DefaultValue, so both columns
                        ' show in the same style.
                        If tempColumnItems(z).Item("Value") Is DBNull.Value Then
                            row("Value") = String.Empty
                        ElseIf TypeOf (tempColumnItems(z).Item("Value")) Is Date Then
                            row("Value") = FormatDateTime(CDate(tempColumnItems(z).Item("Value")), vbGeneralDate)
                        ElseIf TypeOf (tempColumnItems(z).Item("Value")) Is String Then
                            row("Value") = tempColumnItems(z).Item("Value")
                        Else
                            row("Value") = IIf(tempColumnItems(z).Item("Value") > 0 And tempColumnItems(z).Item("Value") < 0.01, _
                                                     Format(tempColumnItems(z).Item("Value"), "e4"), FormatNumber(tempColumnItems(z).Item("Value"), 2))
                        End If

                        ' One output row per differing lineID, labeled with the tbl table name and
                        ' the column name without Default.
                        table.Rows.Add(row)
                    Next z
                End If
            Next y
        Next x



        'add the non LineID tables onto the end of the default values table
        'for each column of the default tables
        defaultTableRows = dsReportDataSet.Tables("tblDefaultTables").Select()
        ' Second pass reads every table and column row from the schema result, including tables
        ' with no LineID column.
        For x As Integer = 0 To defaultTableRows.Length - 1
            ' Tables already handled in the first pass are skipped, so each def table is compared
            ' by only one of the two query shapes.
            If Not defaultTableList.Contains(CStr(defaultTableRows(x).Item("table_name"))) Then
                'get the table names that need to be pulled to get the default values (note the fields + the number of them can change with the table)
                TableName = defaultTableRows(x).Item("table_name").ToString
                'get the table name, replace the tbl wiht def, this gives the table name to pull the default values AND  the table name with the values from the input table (most of the time different), 
                TableName = defaultTableRows(x).Item("table_name").ToString.Replace("def", "tbl")
                'column name
                ColumnName = defaultTableRows(x).Item("column_name").ToString.Replace("Default", "")

                'skip all LineID columns
                If ColumnName <> "LineID" Then
                    'pump values of default table and values table into a temp table (cant cope all to default values table as it already has values in it, unless there is possibly data in tempColumn1, we are replacing the column name Default with blank when assigning the column header
                    strSQL = "SELECT '" & TableName & "' AS TableName, '" & ColumnName & "' AS ColumnName, Default" & ColumnName & " AS DefaultValue, " & ColumnName & " AS Value " & _
                        "FROM " & defaultTableRows(x).Item("table_name").ToString & " AS def " & _
                        "LEFT JOIN " & TableName & " AS tbl " & _
                        "ON def.Default" & ColumnName & " != tbl." & ColumnName & " " & _
                        "WHERE default" & ColumnName & " != " & ColumnName
                    ' With no LineID to pair rows, the join matches every tbl row whose value
                    ' differs from the default, and the WHERE keeps only those; NULLs are again
                    ' dropped by !=. Example: a default of 5 against tbl values 5 and 7 yields one
                    ' row, 5 against 7.
                    queries.RunQuery(strSQL, dsReportDataSet.Tables("tblTempDefaultValues"))

                    tempColumnItems = dsReportDataSet.Tables("tblTempDefaultValues").Select()
                    For z As Integer = 0 To tempColumnItems.Length - 1
                        'add a new row to the default values table
                        row = table.NewRow
                        row("TableName") = TableName
                        row("ColumnName") = ColumnName
                        ' Unlike the first pass these values are not formatted: DBNull becomes an
                        ' empty string and anything else is stored through the string column's own
                        ' conversion.
                        row("DefaultValue") = If(tempColumnItems(z).Item("DefaultValue") Is DBNull.Value, String.Empty, tempColumnItems(z).Item("DefaultValue"))
                        row("Value") = If(tempColumnItems(z).Item("Value") Is DBNull.Value, String.Empty, tempColumnItems(z).Item("Value"))

                        table.Rows.Add(row)
                    Next z
                End If
            End If
        Next x
    End Sub

    ''' <summary>
    ''' Builds the mitigation report from a single definition with no subreports. It loads the same
    ''' base tables as the non-mitigation path plus the mitigation input tables, derives the
    ''' fugitive-dust table and several reduction rows from the generic emissions table, and passes
    ''' the mitigation fractions held in global variables as 26 parameters.
    ''' </summary>
    Friend Sub LoadMitigationReport()
        'declare variables
        Dim lr As Microsoft.Reporting.WinForms.LocalReport = rptReport.LocalReport
        Dim rptParam(25) As Microsoft.Reporting.WinForms.ReportParameter
        Dim strReader As IO.FileStream
        Dim strQuery As String

        Try
            ' Only ReportMitigationMain.rdlc is loaded; no subreport definitions or
            ' SubreportProcessing handler are set up on this path.
            strReader = New IO.FileStream(gDataDirectory & "\ReportMitigationMain.rdlc", IO.FileMode.Open)
            lr.LoadReportDefinition(strReader)
            strReader.Close()

            'add dataset to report

            'rptReportMain
            strQuery = "select * from rptReportMain"
            ' Same query-then-register pattern as the non-mitigation path, using the same table
            ' and data source names, so the two paths cannot both add their tables to one dataset.
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportMain"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportMain", dsReportDataSet.Tables("rptReportMain")))

            'rptLandUse
            strQuery = "select * from rptLandUse"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptLandUse"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptLandUse", dsReportDataSet.Tables("rptLandUse")))

            'rptTripType
            strQuery = "select * from rptTripType"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripType"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripType", dsReportDataSet.Tables("rptTripType")))

            'rptTripSummary
            strQuery = "select * from rptTripSummary"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripSummary"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripSummary", dsReportDataSet.Tables("rptTripSummary")))

            'rptComments
            strQuery = "select * from rptComments"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptComments"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptComments", dsReportDataSet.Tables("rptComments")))

            'rptConstructionPhase
            strQuery = "select * from rptConstructionPhase"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptConstructionPhase"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptConstructionPhase", dsReportDataSet.Tables("rptConstructionPhase")))

            'rptOffRoadEquipment
            strQuery = "select * from rptOffRoadEquipment"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptOffRoadEquipment"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptOffRoadEquipment", dsReportDataSet.Tables("rptOffRoadEquipment")))

            'rptTripsAndVMT
            strQuery = "select * from rptTripsAndVMT"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripsAndVMT"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripsAndVMT", dsReportDataSet.Tables("rptTripsAndVMT")))

            'rptDemolition
            strQuery = "select * from rptDemolition"
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptDemolition"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptDemolition", dsReportDataSet.Tables("rptDemolition")))

            'tblVehicleEF
            strQuery = "select * from tblVehicleEF where EmissionType = 'FleetMix' "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblVehicleEF"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblVehicleEF", dsReportDataSet.Tables("tblVehicleEF")))

            'tblOperationalOffRoadEquipment
            strQuery = "select * from tblOperationalOffRoadEquipment "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblOperationalOffRoadEquipment"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblOperationalOffRoadEquipment", dsReportDataSet.Tables("tblOperationalOffRoadEquipment")))

            'tblConstEquipMitigation 
            strQuery = "select * from tblConstEquipMitigation "
            ' The mitigation input tables from here on are loaded whole, with no filter, each
            ' under a matching data source name.
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblConstEquipMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblConstEquipMitigation", dsReportDataSet.Tables("tblConstEquipMitigation")))

            'tblConstDustMitigation 
            strQuery = "select * from tblConstDustMitigation "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblConstDustMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblConstDustMitigation", dsReportDataSet.Tables("tblConstDustMitigation")))

            'tblAreaMitigation
            strQuery = "select * from tblAreaMitigation "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblAreaMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblAreaMitigation", dsReportDataSet.Tables("tblAreaMitigation")))

            'tblEnergyMitigation
            strQuery = "select * from tblEnergyMitigation "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblEnergyMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblEnergyMitigation", dsReportDataSet.Tables("tblEnergyMitigation")))

            'tblApplianceMitigation
            strQuery = "select * from tblApplianceMitigation "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblApplianceMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblApplianceMitigation", dsReportDataSet.Tables("tblApplianceMitigation")))

            'tblWaterMitigation 
            strQuery = "select * from tblWaterMitigation "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblWaterMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblWaterMitigation", dsReportDataSet.Tables("tblWaterMitigation")))

            'tblWasteMitigation 
            strQuery = "select * from tblWasteMitigation "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblWasteMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblWasteMitigation", dsReportDataSet.Tables("tblWasteMitigation")))

            'tblLandUseMitigation 
            strQuery = "select * from tblLandUseMitigation "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblLandUseMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblLandUseMitigation", dsReportDataSet.Tables("tblLandUseMitigation")))

            'tblCommuteMitigation 
            strQuery = "select * from tblCommuteMitigation "
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblCommuteMitigation"))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblCommuteMitigation", dsReportDataSet.Tables("tblCommuteMitigation")))

            'rptReportGenericEmissions - view name = viewRptReportGenericEmissions
            strQuery = "select * from rptReportGenericEmissions"
            ' Queried before the helpers below, since the fugitive-dust table, the construction
            ' reductions and the percent-reduction rows are all derived from this table's rows.
            queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportGenericEmissions"))

            'create datatable for the report emissions and fill with fugitive dust mitigation information
            FillFugitiveDustMitigationTable(dsReportDataSet.Tables.Add("rptFugitiveDustMitigation"))
            ' FillFugitiveDustMitigationTable has to run before
            ' FillConstructionMitigationPercentReduction, because the latter adds 144PR rows,
            ' which would also match the fugitive filter LIKE '14%' and be read as phase rows.
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptFugitiveDustMitigation", dsReportDataSet.Tables("rptFugitiveDustMitigation")))

            'add in sum by phase for reduction lines to dataset rptReportGenericEmissions
            'collect data and add to the data set so it can be displayed in the report
            Call FillConstructionMitigationPercentReduction()

            'the way the model currently works, the percent reduction PR rows are calculated as part of the report when it runs, the code below effectively creates the row and  adds it to the dataset rptReportGenericEmissions
            'add in calculated percent reduction row
            Call CreatePercentReductionRow("155")
            ' Each call adds one row for its number, computed from the season's mitigated and
            ' unmitigated rows and scaled to percent. Nine of these numbers have their
            ' FilteringInfo replaced with OperationReductionSummary; 194 keeps 194PR.
            Call CreatePercentReductionRow("158")
            Call CreatePercentReductionRow("159")
            Call CreatePercentReductionRow("190")
            Call CreatePercentReductionRow("191")
            Call CreatePercentReductionRow("156")
            Call CreatePercentReductionRow("157")
            Call CreatePercentReductionRow("192")
            Call CreatePercentReductionRow("193")
            Call CreatePercentReductionRow("194")
            ' Unlike the calls above, this adds one row per 133AM row, comparing each row's values
            ' with the unmitigated season sum for the same description, as fractions.
            Call CreatePercentReductionRowByRowDescription("133", "")

            ' Registered only after every computed row is in the table.
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportGenericEmissions", dsReportDataSet.Tables("rptReportGenericEmissions")))

            'set report parameters
            rptParam(0) = New Microsoft.Reporting.WinForms.ReportParameter("pSeason", gSeason)
            ' Values come straight from global variables into slots 0 to 25; each name must match
            ' a parameter in the mitigation definition.
            rptParam(1) = New Microsoft.Reporting.WinForms.ReportParameter("pIncreaseDensityFractionReduction", gIncreaseDensityFractionReduction)
            rptParam(2) = New Microsoft.Reporting.WinForms.ReportParameter("pIncreaseDiversityFractionReduction", gIncreaseDiversityFractionReduction)
            rptParam(3) = New Microsoft.Reporting.WinForms.ReportParameter("pImproveWalkabilityDesignFractionReduction", gImproveWalkabilityDesignFractionReduction)
            rptParam(4) = New Microsoft.Reporting.WinForms.ReportParameter("pImproveDestinationAccessibilityFractionReduction", gImproveDestinationAccessibilityFractionReduction)
            rptParam(5) = New Microsoft.Reporting.WinForms.ReportParameter("pIncreaseTransitAccessibilityFractionReduction", gIncreaseTransitAccessibilityFractionReduction)
            rptParam(6) = New Microsoft.Reporting.WinForms.ReportParameter("pIntegrateBelowMarketRateHousingFractionReduction", gIntegrateBelowMarketRateHousingFractionReduction)
            rptParam(7) = New Microsoft.Reporting.WinForms.ReportParameter("pLandUseTotalFractionReduction", gLandUseTotalFractionReduction)
            rptParam(8) = New Microsoft.Reporting.WinForms.ReportParameter("pImplementNEVNetworkFractionReduction", gImplementNEVNetworkFractionReduction)
            rptParam(9) = New Microsoft.Reporting.WinForms.ReportParameter("pImprovePedestrianNetworkTotalFractionReduction", gImprovePedestrianNetworkTotalFractionReduction)
            rptParam(10) = New Microsoft.Reporting.WinForms.ReportParameter("pLimitParkingSupplySpaceFractionReduction", gLimitParkingSupplySpaceFractionReduction)
            rptParam(11) = New Microsoft.Reporting.WinForms.ReportParameter("pUnbundleParkingCostFractionReduction", gUnbundleParkingCostFractionReduction)
            rptParam(12) = New Microsoft.Reporting.WinForms.ReportParameter("pOnStreetMarketPricingPriceFractionReduction", gOnStreetMarketPricingPriceFractionReduction)
            rptParam(13) = New Microsoft.Reporting.WinForms.ReportParameter("pLimitParkingSupplyTotalFractionReduction", gLimitParkingSupplyTotalFractionReduction)
            rptParam(14) = New Microsoft.Reporting.WinForms.ReportParameter("pProvideBRTSystemFractionReduction", gProvideBRTSystemFractionReduction)
            rptParam(15) = New Microsoft.Reporting.WinForms.ReportParameter("pExpandTransitNetworkFractionReduction", gExpandTransitNetworkFractionReduction)
            rptParam(16) = New Microsoft.Reporting.WinForms.ReportParameter("pIncreaseTransitFrequencyFractionReduction", gIncreaseTransitFrequencyFractionReduction)
            rptParam(17) = New Microsoft.Reporting.WinForms.ReportParameter("pTransitImprovementTotalFractionReduction", gTransitImprovementTotalFractionReduction)
            rptParam(18) = New Microsoft.Reporting.WinForms.ReportParameter("pLandUseNSiteEnhancementTotalFractionReduction", gLandUseNSiteEnhancementTotalFractionReduction)
            rptParam(19) = New Microsoft.Reporting.WinForms.ReportParameter("pEncourageTelecommutingPercentReduction", gEncourageTelecommutingPercentReduction)
            rptParam(20) = New Microsoft.Reporting.WinForms.ReportParameter("pMarketCommuteTripReductionOptionFractionReduction", gMarketCommuteTripReductionOptionFractionReduction)
            rptParam(21) = New Microsoft.Reporting.WinForms.ReportParameter("pEmployeeVanpoolFractionReduction", gEmployeeVanpoolFractionReduction)
            rptParam(22) = New Microsoft.Reporting.WinForms.ReportParameter("pCommuteVMTReduction", gCommuteVMTReduction)
            rptParam(23) = New Microsoft.Reporting.WinForms.ReportParameter("pImplementSchoolBusProgramFractionReduction", gImplementSchoolBusProgramFractionReduction)
            rptParam(24) = New Microsoft.Reporting.WinForms.ReportParameter("pTotalVMTReduction", gTotalVMTReduction)
            rptParam(25) = New Microsoft.Reporting.WinForms.ReportParameter("pLandUseIndex", gLandUseIndex)

            lr.SetParameters(rptParam)

            Cursor.Current = Cursors.Arrow
            Me.rptReport.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbCritical)
        End Try

    End Sub
    'this sub is needed to basically pass the datasource thru to the subreports
    Public Sub SubreportProcessingEventHandler(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.SubreportProcessingEventArgs)
        ' The handler does not look at which subreport is being processed, so every subreport
        ' instance receives the same generic emissions table under the same data source name.
        e.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportGenericEmissions", dsReportDataSet.Tables("rptReportGenericEmissions")))
    End Sub
    ''' <summary>
    ''' Appends one percent-reduction row for a report number to the generic emissions table. For
    ''' each of sixteen pollutant columns it calls the two-argument CalculatePercentReduction, which
    ''' compares the season's mitigated and unmitigated sums and returns a percentage, negative when
    ''' the mitigated sum is larger. Example: mitigated sum 8 and unmitigated sum 10 give 20.
    ''' </summary>
    Friend Sub CreatePercentReductionRow(ByVal reportNumber As String)

        Dim GenericEmissionsTable As DataTable = dsReportDataSet.Tables("rptReportGenericEmissions")
        Dim row As DataRow
        Dim columnPM10_FUG As Double
        Dim columnPM10_EX As Double
        Dim columnPM10 As Double
        Dim columnPM25_FUG As Double
        Dim columnPM25_EX As Double
        Dim columnPM2_5 As Double
        Dim columnSO2 As Double
        Dim columnNOX As Double
        Dim columnROG As Double
        Dim columnCO2_BIO As Double
        Dim columnCO2_NBIO As Double
        Dim columnCO As Double
        Dim columnCO2 As Double
        Dim columnCH4 As Double
        Dim columnN2O As Double
        Dim columnCO2E As Double

        'add row to datatable
        row = GenericEmissionsTable.NewRow

        'add in row description similar to other rows (workbook column AA) 
        Select Case reportNumber
            ' Only these ten numbers get a RowDescription; any other number, such as 21 or 22,
            ' leaves it unset.
            Case "155"
                row.Item("RowDescription") = "Mobile"
            Case "156"
                row.Item("RowDescription") = "Natural Gas"
            Case "157"
                row.Item("RowDescription") = "Electricity"
            Case "158"
                row.Item("RowDescription") = "Hearth"
            Case "159"
                row.Item("RowDescription") = "Consumer Products"
            Case "190"
                row.Item("RowDescription") = "Architectural Coating"
            Case "191"
                row.Item("RowDescription") = "Landscaping"
            Case "192"
                row.Item("RowDescription") = "Water Indoor"
            Case "193"
                row.Item("RowDescription") = "Water Outdoor"
            Case "194"
                row.Item("RowDescription") = "Solid Waste"
        End Select

        ' Each column is computed on its own, so a column with no rows or a zero unmitigated sum
        ' gets 0 while the others keep their reductions.
        columnPM10_FUG = CalculatePercentReduction("PM10_FUG", reportNumber)
        row.Item("PM10_FUG") = columnPM10_FUG
        columnPM10_EX = CalculatePercentReduction("PM10_EX", reportNumber)
        row.Item("PM10_EX") = columnPM10_EX
        columnPM10 = CalculatePercentReduction("PM10", reportNumber)
        row.Item("PM10") = columnPM10
        columnPM25_FUG = CalculatePercentReduction("PM25_FUG", reportNumber)
        row.Item("PM25_FUG") = columnPM25_FUG
        columnPM25_EX = CalculatePercentReduction("PM25_EX", reportNumber)
        row.Item("PM25_EX") = columnPM25_EX
        columnPM2_5 = CalculatePercentReduction("PM2_5", reportNumber)
        row.Item("PM2_5") = columnPM2_5
        columnSO2 = CalculatePercentReduction("SO2", reportNumber)
        row.Item("SO2") = columnSO2
        columnNOX = CalculatePercentReduction("NOX", reportNumber)
        row.Item("NOX") = columnNOX
        columnROG = CalculatePercentReduction("ROG", reportNumber)
        row.Item("ROG") = columnROG
        columnCO2_BIO = CalculatePercentReduction("CO2_BIO", reportNumber)
        row.Item("CO2_BIO") = columnCO2_BIO
        columnCO2_NBIO = CalculatePercentReduction("CO2_NBIO", reportNumber)
        row.Item("CO2_NBIO") = columnCO2_NBIO
        columnCO = CalculatePercentReduction("CO", reportNumber)
        row.Item("CO") = columnCO
        columnCO2 = CalculatePercentReduction("CO2", reportNumber)
        row.Item("CO2") = columnCO2
        columnCH4 = CalculatePercentReduction("CH4", reportNumber)
        row.Item("CH4") = columnCH4
        columnN2O = CalculatePercentReduction("N2O", reportNumber)
        row.Item("N2O") = columnN2O
        columnCO2E = CalculatePercentReduction("CO2E", reportNumber)
        row.Item("CO2E") = columnCO2E
        ' The sub-header marks the row as a percent reduction, and FilteringInfo becomes the
        ' number plus PR, e.g. 194PR.
        row.Item("DescriptionColumnSubHeader") = "percent reduction"
        row.Item("FilteringInfo") = reportNumber & "PR"

        ' For these nine numbers the tag is overwritten, so their rows share one FilteringInfo
        ' value; 194 and any number outside the list keep the PR tag.
        If reportNumber = "155" Or reportNumber = "156" Or reportNumber = "157" Or reportNumber = "158" Or reportNumber = "159" Or _
            reportNumber = "190" Or reportNumber = "191" Or reportNumber = "192" Or reportNumber = "193" Then
            'needed to have the operational areas line up with the operational offroad equipment section
            row.Item("FilteringInfo") = "OperationReductionSummary"
        End If
        'add new row to datatable
        GenericEmissionsTable.Rows.Add(row)

    End Sub

    ''' <summary>
    ''' Adds one reduction row for each row tagged reportNumber plus AM, copying its headers and
    ''' tagging the new row reportNumber plus PR. Each pollutant uses the four-argument
    ''' CalculatePercentReduction: the AM row's own value is the mitigated figure, and the
    ''' unmitigated figure is summed over rows with the same description tagged reportNumber plus
    ''' gSeason. Results are fractions, not percentages.
    ''' </summary>
    Friend Sub CreatePercentReductionRowByRowDescription(ByVal reportNumber As String, ByVal filterString As String)
        Dim GenericEmissionsTable As DataTable = dsReportDataSet.Tables("rptReportGenericEmissions")
        Dim tempRows() As DataRow
        Dim row As DataRow

        tempRows = dsReportDataSet.Tables("rptReportGenericEmissions").Select("FilteringInfo = '" & reportNumber & "AM'")

        ' tempRows is an array fixed before the loop, so rows added inside the loop are not
        ' visited.
        For x As Integer = 0 To tempRows.Length - 1

            'add row to datatable
            row = GenericEmissionsTable.NewRow

            row.Item("SectionHeader") = tempRows(x).Item("SectionHeader")
            row.Item("RowDescription") = tempRows(x).Item("RowDescription")
            row.Item("DescriptionColumnHeader") = tempRows(x).Item("DescriptionColumnHeader")
            row.Item("DescriptionColumnSubHeader") = tempRows(x).Item("DescriptionColumnSubHeader")
            row.Item("ColumnVisibility") = tempRows(x).Item("ColumnVisibility")

            row.Item("FilteringInfo") = reportNumber & "PR"

            ' A null RowDescription becomes an empty string and a null pollutant value becomes 0
            ' before the call. Example: an AM value of 3 against an unmitigated sum of 12 gives 1
            ' - 3/12 = 0.75.
            row.Item("PM10_FUG") = CalculatePercentReduction("PM10_FUG", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("PM10_FUG") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("PM10_FUG"))))
            row.Item("PM10_EX") = CalculatePercentReduction("PM10_EX", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("PM10_EX") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("PM10_EX"))))
            row.Item("PM10") = CalculatePercentReduction("PM10", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("PM10") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("PM10"))))
            row.Item("PM25_FUG") = CalculatePercentReduction("PM25_FUG", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("PM25_FUG") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("PM25_FUG"))))
            row.Item("PM25_EX") = CalculatePercentReduction("PM25_EX", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("PM25_EX") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("PM25_EX"))))
            row.Item("PM2_5") = CalculatePercentReduction("PM2_5", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("PM2_5") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("PM2_5"))))
            row.Item("SO2") = CalculatePercentReduction("SO2", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("SO2") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("SO2"))))
            row.Item("NOX") = CalculatePercentReduction("NOX", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("NOX") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("NOX"))))
            row.Item("ROG") = CalculatePercentReduction("ROG", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("ROG") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("ROG"))))
            row.Item("CO2_BIO") = CalculatePercentReduction("CO2_BIO", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("CO2_BIO") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("CO2_BIO"))))
            row.Item("CO2_NBIO") = CalculatePercentReduction("CO2_NBIO", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("CO2_NBIO") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("CO2_NBIO"))))
            row.Item("CO") = CalculatePercentReduction("CO", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("CO") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("CO"))))
            row.Item("CO2") = CalculatePercentReduction("CO2", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("CO2") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("CO2"))))
            row.Item("CH4") = CalculatePercentReduction("CH4", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("CH4") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("CH4"))))
            row.Item("N2O") = CalculatePercentReduction("N2O", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("N2O") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("N2O"))))
            row.Item("CO2E") = CalculatePercentReduction("CO2E", reportNumber, If(tempRows(x).Item("RowDescription") Is DBNull.Value, String.Empty, _
            tempRows(x).Item("RowDescription").ToString), If(tempRows(x).Item("CO2E") Is DBNull.Value, 0, Convert.ToDouble(tempRows(x).Item("CO2E"))))

            'add new row to datatable
            GenericEmissionsTable.Rows.Add(row)

        Next x
    End Sub

    ''' <summary>
    ''' For each off-road row of report 22 in the current season, inserts a copy directly below it
    ''' with DescriptionColumnHeader Mitigated Operational and FilteringInfo ending in M. All
    ''' pollutant values are copied unchanged, so the mitigated row shows the same figures as its
    ''' source.
    ''' </summary>
    Friend Sub CreateOverallOperationalMitigatedOffRoad()
        Dim row As DataRow
        Dim tempRows() As DataRow
        Dim rowToInsertAt As Integer

        Dim GenericEmissionsTable As DataTable = dsReportDataSet.Tables("rptReportGenericEmissions")

        ' RowDescription must equal 'Offroad' exactly, and FilteringInfo is 22 followed by gSeason
        ' with no suffix, so the copies tagged M added below are not picked up.
        tempRows = dsReportDataSet.Tables("rptReportGenericEmissions").Select("FilteringInfo = '22" & gSeason & "' AND RowDescription = 'Offroad'")
        For x As Integer = 0 To tempRows.Length - 1
            'add row to datatable
            row = GenericEmissionsTable.NewRow

            row("SectionHeader") = tempRows(x).Item("SectionHeader")
            row("RowDescription") = tempRows(x).Item("RowDescription")
            row("DescriptionColumnHeader") = "Mitigated Operational"
            row("DescriptionColumnSubHeader") = tempRows(x).Item("DescriptionColumnSubHeader")
            row("RowUsage") = tempRows(x).Item("RowUsage")
            row("UsageColumnHeader") = tempRows(x).Item("UsageColumnHeader")
            row("ColumnVisibility") = tempRows(x).Item("ColumnVisibility")
            row("FilteringInfo") = "22" & gSeason & "M"
            row("UnitsReg") = tempRows(x).Item("UnitsReg")
            row("UnitsGHG") = tempRows(x).Item("UnitsGHG")
            row("UnitsUsage") = tempRows(x).Item("UnitsUsage")
            row("PM10_FUG") = tempRows(x).Item("PM10_FUG")
            row("PM10_EX") = tempRows(x).Item("PM10_EX")
            row("PM10") = tempRows(x).Item("PM10")
            row("PM25_FUG") = tempRows(x).Item("PM25_FUG")
            row("PM25_EX") = tempRows(x).Item("PM25_EX")
            row("PM2_5") = tempRows(x).Item("PM2_5")
            row("SO2") = tempRows(x).Item("SO2")
            row("NOX") = tempRows(x).Item("NOX")
            row("ROG") = tempRows(x).Item("ROG")
            row("CO2_BIO") = tempRows(x).Item("CO2_BIO")
            row("CO2_NBIO") = tempRows(x).Item("CO2_NBIO")
            row("CO") = tempRows(x).Item("CO")
            row("CO2") = tempRows(x).Item("CO2")
            row("CH4") = tempRows(x).Item("CH4")
            row("N2O") = tempRows(x).Item("N2O")
            row("CO2E") = tempRows(x).Item("CO2E")

            'find the position of the source row, the mitigated row goes right after it
            For y As Integer = 0 To GenericEmissionsTable.Rows.Count - 1
                ' DataRow.Equals compares references here, so this finds the exact source row. The
                ' position is searched again for each source row because every insertion shifts
                ' later rows down by one.
                If GenericEmissionsTable.Rows(y).Equals(tempRows(x)) Then
                    rowToInsertAt = y
                    Exit For
                End If
            Next y
            ' InsertAt places the copy right after its source; an index equal to the row count
            ' appends it at the end.
            GenericEmissionsTable.Rows.InsertAt(row, rowToInsertAt + 1)

        Next x
    End Sub

    ''' <summary>
    ''' Fills the given table with two rows per construction phase: one for fugitive dust and one
    ''' for road dust from worker, vendor and hauling trips. Phases are the distinct RowDescription
    ''' values among rows whose FilteringInfo starts with 14; for each, PM10 and PM2.5 fugitive sums
    ''' over unmitigated rows (header starting Un) and mitigated rows (header starting Mit) become
    ''' fractional reductions.
    ''' </summary>
    Friend Sub FillFugitiveDustMitigationTable(ByVal table As DataTable)
        Dim row As DataRow
        Dim tempFugitiveDustMit() As DataRow
        Dim pm10FugUnmitigated As Double
        Dim pm25FugUnmitigated As Double
        Dim pm10FugMitigated As Double
        Dim pm25FugMitigated As Double
        Dim pm10Reduction As Double
        Dim pm25Reduction As Double
        Dim extractDataFromList As New List(Of String)


        ' Numeric columns are Double, and the reductions are stored as fractions, e.g. 0.6 rather
        ' than 60.
        table.Columns.Add("PhaseName", GetType(String))
        table.Columns.Add("Source", GetType(String))
        table.Columns.Add("PM10FUGUnmitigated", GetType(Double))
        table.Columns.Add("PM25FUGUnmitigated", GetType(Double))
        table.Columns.Add("PM10FUGMitigated", GetType(Double))
        table.Columns.Add("PM25FUGMitigated", GetType(Double))
        table.Columns.Add("PM10Reduction", GetType(Double))
        table.Columns.Add("PM25Reduction", GetType(Double))

        ' The LIKE '14%' filter matches every tag starting with 14, such as 144A and 144AM, so all
        ' those rows contribute phase names.
        tempFugitiveDustMit = dsReportDataSet.Tables("rptReportGenericEmissions").Select("FilteringInfo LIKE '14%'")
        For x As Integer = 0 To tempFugitiveDustMit.Length - 1
            ' The list keeps each phase to one pair of rows though many source rows share a
            ' description. CStr on a null RowDescription throws, which ends in
            ' LoadMitigationReport's message box.
            If Not extractDataFromList.Contains(CStr(tempFugitiveDustMit(x).Item("RowDescription"))) Then

                'initialize values
                pm10FugUnmitigated = 0.0
                pm25FugUnmitigated = 0.0
                pm10FugMitigated = 0.0
                pm25FugMitigated = 0.0
                pm10Reduction = 0.0
                pm25Reduction = 0.0

                extractDataFromList.Add(CStr(tempFugitiveDustMit(x).Item("RowDescription")))
                row = table.NewRow

                row("PhaseName") = tempFugitiveDustMit(x).Item("RowDescription")
                row("Source") = "Fugitive Dust"

                ' Compute returns DBNull when no rows match, and its empty text makes TryParse
                ' fail and set the output to 0, so a phase with no matching rows reports 0. Quotes
                ' in the phase name are doubled to keep the filter expression valid.
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Un%' AND RowDescription = '" & _
                                tempFugitiveDustMit(x).Item("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader = 'Fugitive Dust'").ToString(), pm10FugUnmitigated)
                row("PM10FUGUnmitigated") = pm10FugUnmitigated

                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Un%' AND RowDescription = '" & _
                                tempFugitiveDustMit(x).Item("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader = 'Fugitive Dust'").ToString(), pm25FugUnmitigated)
                row("PM25FUGUnmitigated") = pm25FugUnmitigated

                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Mit%' AND RowDescription = '" & _
                                tempFugitiveDustMit(x).Item("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader = 'Fugitive Dust'").ToString(), pm10FugMitigated)
                row("PM10FUGMitigated") = pm10FugMitigated

                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Mit%' AND RowDescription = '" & _
                                tempFugitiveDustMit(x).Item("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader = 'Fugitive Dust'").ToString(), pm25FugMitigated)
                row("PM25FUGMitigated") = pm25FugMitigated

                ' Example: unmitigated 0.5 and mitigated 0.2 give 1 - 0.2/0.5 = 0.6; a zero
                ' unmitigated sum gives 0.
                row("PM10Reduction") = CalculatePercentReduction(pm10FugMitigated, pm10FugUnmitigated)
                row("PM25Reduction") = CalculatePercentReduction(pm25FugMitigated, pm25FugUnmitigated)

                table.Rows.Add(row)


                'initialize values
                pm10FugUnmitigated = 0.0
                pm25FugUnmitigated = 0.0
                pm10FugMitigated = 0.0
                pm25FugMitigated = 0.0
                pm10Reduction = 0.0
                pm25Reduction = 0.0


                ' The second row reuses the phase name with Source Roads and sums only the Worker,
                ' Vendor and Hauling sub-header rows instead of Fugitive Dust.
                row = table.NewRow

                row("PhaseName") = tempFugitiveDustMit(x).Item("RowDescription")
                row("Source") = "Roads"

                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Un%' AND RowDescription = '" & _
                                tempFugitiveDustMit(x).Item("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader IN ('Worker', 'Vendor', 'Hauling')").ToString(), pm10FugUnmitigated)
                row("PM10FUGUnmitigated") = pm10FugUnmitigated

                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Un%' AND RowDescription = '" & _
                                tempFugitiveDustMit(x).Item("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader IN ('Worker', 'Vendor', 'Hauling')").ToString(), pm25FugUnmitigated)
                row("PM25FUGUnmitigated") = pm25FugUnmitigated

                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Mit%' AND RowDescription = '" & _
                                tempFugitiveDustMit(x).Item("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader IN ('Worker', 'Vendor', 'Hauling')").ToString(), pm10FugMitigated)
                row("PM10FUGMitigated") = pm10FugMitigated

                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Mit%' AND RowDescription = '" & _
                                tempFugitiveDustMit(x).Item("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader IN ('Worker', 'Vendor', 'Hauling')").ToString(), pm25FugMitigated)
                row("PM25FUGMitigated") = pm25FugMitigated

                row("PM10Reduction") = CalculatePercentReduction(pm10FugMitigated, pm10FugUnmitigated)
                row("PM25Reduction") = CalculatePercentReduction(pm25FugMitigated, pm25FugUnmitigated)

                table.Rows.Add(row)
            End If

        Next x

    End Sub

    ''' <summary>
    ''' Adds one 144PR row per distinct RowDescription among rows whose FilteringInfo starts with
    ''' 144. Each gets twelve pollutant reductions from sums over 144A rows (unmitigated) and 144AM
    ''' rows (mitigated) with the same description, as fractions; the fugitive PM columns and the
    ''' PM10 and PM2_5 totals stay unset.
    ''' </summary>
    Friend Sub FillConstructionMitigationPercentReduction()
        Dim row As DataRow
        Dim tempPRRows() As DataRow
        Dim rowDescriptionToExtractDataFrom As New List(Of String)
        Dim GenericEmissionsTable As DataTable = dsReportDataSet.Tables("rptReportGenericEmissions")
        Dim rowROG As Double
        Dim rowNOX As Double
        Dim rowCO As Double
        Dim rowSO2 As Double
        Dim rowPM10_EX As Double
        Dim rowPM25_EX As Double
        Dim rowCO2_BIO As Double
        Dim rowCO2_NBIO As Double
        Dim rowCO2 As Double
        Dim rowCH4 As Double
        Dim rowN2O As Double
        Dim rowCO2E As Double
        Dim rowROG_unmitigated As Double
        Dim rowNOX_unmitigated As Double
        Dim rowCO_unmitigated As Double
        Dim rowSO2_unmitigated As Double
        Dim rowPM10_EX_unmitigated As Double
        Dim rowPM25_EX_unmitigated As Double
        Dim rowCO2_BIO_unmitigated As Double
        Dim rowCO2_NBIO_unmitigated As Double
        Dim rowCO2_unmitigated As Double
        Dim rowCH4_unmitigated As Double
        Dim rowN2O_unmitigated As Double
        Dim rowCO2E_unmitigated As Double

        ' Taken as an array before rows are added, so the 144PR rows added here are not read back
        ' as sources in the same call.
        tempPRRows = dsReportDataSet.Tables("rptReportGenericEmissions").Select("FilteringInfo LIKE '144%'")
        For x As Integer = 0 To tempPRRows.Length - 1
            ' Headers of the new row come from the first row found with each description.
            If Not rowDescriptionToExtractDataFrom.Contains(CStr(tempPRRows(x).Item("RowDescription"))) Then
                rowDescriptionToExtractDataFrom.Add(CStr(tempPRRows(x).Item("RowDescription")))

                rowROG_unmitigated = 0.0
                rowNOX_unmitigated = 0.0
                rowCO_unmitigated = 0.0
                rowSO2_unmitigated = 0.0
                rowPM10_EX_unmitigated = 0.0
                rowPM25_EX_unmitigated = 0.0
                rowCO2_BIO_unmitigated = 0.0
                rowCO2_NBIO_unmitigated = 0.0
                rowCO2_unmitigated = 0.0
                rowCH4_unmitigated = 0.0
                rowN2O_unmitigated = 0.0
                rowCO2E_unmitigated = 0.0
                rowROG = 0.0
                rowNOX = 0.0
                rowCO = 0.0
                rowSO2 = 0.0
                rowPM10_EX = 0.0
                rowPM25_EX = 0.0
                rowCO2_BIO = 0.0
                rowCO2_NBIO = 0.0
                rowCO2 = 0.0
                rowCH4 = 0.0
                rowN2O = 0.0
                rowCO2E = 0.0

                row = GenericEmissionsTable.NewRow

                row("SectionHeader") = tempPRRows(x).Item("SectionHeader")
                row("RowDescription") = tempPRRows(x).Item("RowDescription")
                row("DescriptionColumnHeader") = tempPRRows(x).Item("DescriptionColumnHeader")
                row("DescriptionColumnSubHeader") = tempPRRows(x).Item("DescriptionColumnSubHeader")
                row("ColumnVisibility") = tempPRRows(x).Item("ColumnVisibility")
                row("FilteringInfo") = "144PR"

                ' Unmitigated sums match FilteringInfo '144A' exactly; with no match Compute gives
                ' DBNull, whose empty text makes TryParse set 0.
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(ROG)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowROG_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(NOX)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowNOX_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(SO2)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowSO2_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_EX)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowPM10_EX_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_EX)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowPM25_EX_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2_BIO)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO2_BIO_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2_NBIO)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO2_NBIO_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO2_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CH4)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCH4_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(N2O)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowN2O_unmitigated)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2E)", "FilteringInfo = '144A' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO2E_unmitigated)

                ' Mitigated sums match '144AM' exactly with the same description.
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(ROG)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowROG)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(NOX)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowNOX)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(SO2)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowSO2)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_EX)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowPM10_EX)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_EX)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowPM25_EX)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2_BIO)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO2_BIO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2_NBIO)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO2_NBIO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO2)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CH4)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCH4)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(N2O)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowN2O)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2E)", "FilteringInfo = '144AM' AND RowDescription = '" & tempPRRows(x).Item("RowDescription").ToString.Replace("'", "''") & "'").ToString(), rowCO2E)

                ' Example: ROG 4 mitigated against 5 unmitigated gives 1 - 4/5 = 0.2; a zero
                ' unmitigated sum gives 0 instead of dividing.
                row("ROG") = CalculatePercentReduction(rowROG, rowROG_unmitigated)
                row("NOX") = CalculatePercentReduction(rowNOX, rowNOX_unmitigated)
                row("CO") = CalculatePercentReduction(rowCO, rowCO_unmitigated)
                row("SO2") = CalculatePercentReduction(rowSO2, rowSO2_unmitigated)
                row("PM10_EX") = CalculatePercentReduction(rowPM10_EX, rowPM10_EX_unmitigated)
                row("PM25_EX") = CalculatePercentReduction(rowPM25_EX, rowPM25_EX_unmitigated)
                row("CO2_BIO") = CalculatePercentReduction(rowCO2_BIO, rowCO2_BIO_unmitigated)
                row("CO2_NBIO") = CalculatePercentReduction(rowCO2_NBIO, rowCO2_NBIO_unmitigated)
                row("CO2") = CalculatePercentReduction(rowCO2, rowCO2_unmitigated)
                row("CH4") = CalculatePercentReduction(rowCH4, rowCH4_unmitigated)
                row("N2O") = CalculatePercentReduction(rowN2O, rowN2O_unmitigated)
                row("CO2E") = CalculatePercentReduction(rowCO2E, rowCO2E_unmitigated)
                GenericEmissionsTable.Rows.Add(row)
            End If
        Next x

    End Sub
    Friend Function CalculatePercentReduction(ByVal columnName As String, ByVal reportNumber As String) As Double
        Try
            Dim Mitigated_Emission As Double
            Dim Unmitigated_Emission As Double

            Mitigated_Emission = Convert.ToDouble(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(" & columnName & ")", "FilteringInfo = '" & reportNumber & gSeason & "M'"))
            Unmitigated_Emission = Convert.ToDouble(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(" & columnName & ")", "FilteringInfo = '" & reportNumber & gSeason & "'"))

            ' A zero unmitigated sum returns 0 instead of dividing; a mitigated sum above the
            ' unmitigated one gives a negative result, e.g. 12 against 10 gives -20.
            If Unmitigated_Emission = 0 Then Return 0
            Return (1 - (Mitigated_Emission / Unmitigated_Emission)) * 100
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Fractional reduction of one given mitigated value against the season's unmitigated sum for
    ''' the same report number and row description. Exceptions, no matching rows and a zero sum all
    ''' give 0. Example: 3 against 12 gives 0.75.
    ''' </summary>
    Friend Function CalculatePercentReduction(ByVal columnName As String, ByVal reportNumber As String, ByVal rowDescription As String, ByVal mitigatedValue As Double) As Double
        Try
            Dim Unmitigated_Emission As Double
            Unmitigated_Emission = Convert.ToDouble(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(" & columnName & ")", "FilteringInfo = '" & reportNumber & gSeason & "' AND RowDescription = '" & rowDescription & "'"))
            If Unmitigated_Emission = 0 Then Return 0
            Return 1 - (mitigatedValue / Unmitigated_Emission)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Fractional reduction of two sums the caller has already parsed, used by the fugitive-dust
    ''' and construction helpers; a zero unmitigated value gives 0, e.g. 0.2 against 0.5 gives 0.6.
    ''' </summary>
    Friend Function CalculatePercentReduction(ByVal mitigatedValue As Double, ByVal unmitigatedValue As Double) As Double
        Try
            If unmitigatedValue = 0 Then Return 0
            Return 1 - (mitigatedValue / unmitigatedValue)
        Catch ex As Exception
            Return 0
        End Try
    End Function
End Class
