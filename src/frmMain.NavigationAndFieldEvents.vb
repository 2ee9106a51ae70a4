' Keeps the on-screen project data in step with the user's edits. It totals the land-use grid and
' steps through phases and nested tab pages. It also tracks which fields have changed and which
' control last had focus. Each edit adds the field's name to the owning submodule's
' DirtyFieldList, a comma-led list of names or the word "All", and then runs
' datagridhandling.CheckForTriggers with the cascade globals reset. gDisableFieldChanges mutes the
' change handlers while code sets a control itself. A deferred recalculation waits in
' gNeedDefaultRecalc until the next Paint. Option Strict Off allows the late-bound sender.tag and
' sender.name reads and the Object-to-string Tag comparisons used throughout.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a Handles clause bind to these controls, as txtDefaultLocation_TextChanged
    ''' does at the end of the class.
    ''' </summary>
    Friend WithEvents txtTotalEmployment As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPopulation As System.Windows.Forms.TextBox
    Friend WithEvents chkUsingHistoricalEnergyUseData As System.Windows.Forms.CheckBox
    Friend WithEvents txtTotalLotAcreage As System.Windows.Forms.TextBox
    Friend WithEvents txtDefaultTotalPopulation As System.Windows.Forms.TextBox
    Friend WithEvents txtDefaultTotalLotAcreage As System.Windows.Forms.TextBox
    Friend WithEvents txtDefaultTotalEmployment As System.Windows.Forms.TextBox
    Friend WithEvents txtDefaultLocation As System.Windows.Forms.TextBox
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox

    '-----------------------------------------------------------------------------------------------------------
    '   Functions dealing with populationa and employment at the land use leve
    '-----------------------------------------------------------------------------------------------------------

    'calculate summary population and employment and worker trip factor from land uses
#Region "Land Use"

    ''' <summary>
    ''' Sums population, employment and lot acreage over every land-use row and builds a worker trip
    ''' factor from unit counts or floor area. It writes the same four results to both the default
    ''' and the current summary boxes and then marks those fields dirty. Example: one Single Family
    ''' Housing row of 100 units adds 36, and one Commercial row of 10,000 square feet adds 3.2, so
    ''' both trip factor boxes show 39.20.
    ''' </summary>
    Friend Sub RecalcOnScreenPopulationAndEmployment()

        Dim GridControl As DataGridView = CType(GetControlByName("DataGridLandUse"), DataGridView)

        Dim Column As System.Windows.Forms.DataGridViewColumn
        Dim Row As System.Windows.Forms.DataGridViewRow

        Dim iTotalPopColumn As Integer
        Dim iTotalEmpColumn As Integer
        Dim iTotalAcreageColumn As Integer
        Dim iLandUseTypeColumn As Integer
        Dim iLandUseSubTypeColumn As Integer
        Dim iLandUseUnitAmountColumn As Integer
        Dim iLandUseSquareFeetColumn As Integer

        'get column index for population, employement, acreage, landusetype
        For Each Column In GridControl.Columns
            ' Columns are found by Tag, not by position. A tag that no column carries leaves its
            ' index at 0, so that column's reads use the first column.
            If Column.Tag = "Population" Then iTotalPopColumn = Column.Index
            If Column.Tag = "Employment" Then iTotalEmpColumn = Column.Index
            If Column.Tag = "LotAcreage" Then iTotalAcreageColumn = Column.Index
            If Column.Tag = "LandUseType" Then iLandUseTypeColumn = Column.Index
            If Column.Tag = "LandUseSubType" Then iLandUseSubTypeColumn = Column.Index
            If Column.Tag = "LandUseUnitAmount" Then iLandUseUnitAmountColumn = Column.Index
            If Column.Tag = "LandUseSquareFeet" Then iLandUseSquareFeetColumn = Column.Index
        Next

        Dim dTotalPopulation As Double
        Dim dTotalEmployment As Double
        Dim dTotalAcreage As Double
        Dim dWorkerTripFactor As Double

        dTotalPopulation = 0
        dTotalAcreage = 0
        dTotalEmployment = 0
        dWorkerTripFactor = 0


        'add up population and employment for each Land Use Subtype
        For Each Row In GridControl.Rows
            ' Appending "" turns an empty or Nothing cell into an empty string, which Val reads as
            ' 0, so blank cells add nothing to the totals.
            dTotalPopulation = dTotalPopulation + Val(Row.Cells(iTotalPopColumn).Value & "")
            dTotalEmployment = dTotalEmployment + Val(Row.Cells(iTotalEmpColumn).Value & "")
            dTotalAcreage = dTotalAcreage + Val(Row.Cells(iTotalAcreageColumn).Value & "")

            ' Residential rows are rated by unit amount, 0.36 per single-family unit and 0.72 per
            ' unit of any other subtype. Commercial and Retail rows use 0.00032 per square foot.
            ' Every other type, including a row with a blank type, uses 0.00042 per square foot.
            Select Case Row.Cells(iLandUseTypeColumn).Value & ""
                Case "Residential"
                    If Row.Cells(iLandUseSubTypeColumn).Value & "" = "Single Family Housing" Then
                        dWorkerTripFactor = dWorkerTripFactor + 0.36 * Val(Row.Cells(iLandUseUnitAmountColumn).Value & "")
                    Else
                        dWorkerTripFactor = dWorkerTripFactor + 0.72 * Val(Row.Cells(iLandUseUnitAmountColumn).Value & "")
                    End If
                Case "Commercial", "Retail"
                    dWorkerTripFactor = dWorkerTripFactor + 0.00032 * Val(Row.Cells(iLandUseSquareFeetColumn).Value & "")
                Case Else
                    dWorkerTripFactor = dWorkerTripFactor + 0.00042 * Val(Row.Cells(iLandUseSquareFeetColumn).Value & "")

            End Select

        Next

        Dim oPopulationBox As TextBox
        Dim oEmploymentBox As TextBox
        Dim oAcreageBox As TextBox
        Dim oTripFactorBox As TextBox

        'update the default population and employement values
        oPopulationBox = CType(GetControlByName("txtDefaultTotalPopulation"), TextBox)
        ' "#,##0" rounds to a whole number with group separators, so 1234.6 shows as "1,235".
        ' Acreage and trip factor keep two decimals.
        oPopulationBox.Text = Format(dTotalPopulation, "#,##0")
        oEmploymentBox = CType(GetControlByName("txtDefaultTotalEmployment"), TextBox)
        oEmploymentBox.Text = Format(dTotalEmployment, "#,##0")
        oAcreageBox = CType(GetControlByName("txtDefaultTotalLotAcreage"), TextBox)
        oAcreageBox.Text = Format(dTotalAcreage, "0.00")
        oTripFactorBox = CType(GetControlByName("txtDefaultWorkerTripFactor"), TextBox)
        oTripFactorBox.Text = Format(dWorkerTripFactor, "0.00")

        'changed per email from 12/22/2010
        'updates population and employment summary fields
        'replaces recalcuating of these on the fly from add
        oPopulationBox = CType(GetControlByName("txtTotalPopulation"), TextBox)
        oEmploymentBox = CType(GetControlByName("txtTotalEmployment"), TextBox)
        oAcreageBox = CType(GetControlByName("txtTotalLotAcreage"), TextBox)
        oTripFactorBox = CType(GetControlByName("txtWorkerTripFactor"), TextBox)

        oPopulationBox.Text = Format(dTotalPopulation, "#,##0")
        oEmploymentBox.Text = Format(dTotalEmployment, "#,##0")
        oAcreageBox.Text = Format(dTotalAcreage, "0.00")
        oTripFactorBox.Text = Format(dWorkerTripFactor, "0.00")

        ' Each current summary box goes to CheckHighlight only after its new text is set, so the
        ' check sees the recalculated value.
        datagridhandling.CheckHighlight(Nothing, oPopulationBox)
        datagridhandling.CheckHighlight(Nothing, oEmploymentBox)
        datagridhandling.CheckHighlight(Nothing, oAcreageBox)
        datagridhandling.CheckHighlight(Nothing, oTripFactorBox)




        ' A trailing comma is appended and ",Name," is searched for, which matches whole entries
        ' only. For example, ",TotalPopulation" becomes ",TotalPopulation," and is not added
        ' twice. When the list is "All", everything already counts as changed and nothing is
        ' appended. The submodule index is the box's Tag read through Val.
        If InStr(1, gSubModule(Val(oPopulationBox.Tag)).DirtyFieldList & ",", ",TotalPopulation,") = 0 And Not gSubModule(Val(oPopulationBox.Tag)).DirtyFieldList = "All" Then
            gSubModule(Val(oPopulationBox.Tag)).DirtyFieldList &= ",TotalPopulation"
        End If
        If InStr(1, gSubModule(Val(oEmploymentBox.Tag)).DirtyFieldList & ",", ",TotalEmployment,") = 0 And Not gSubModule(Val(oEmploymentBox.Tag)).DirtyFieldList = "All" Then
            gSubModule(Val(oEmploymentBox.Tag)).DirtyFieldList &= ",TotalEmployment"
        End If
        If InStr(1, gSubModule(Val(oAcreageBox.Tag)).DirtyFieldList & ",", ",TotalLotAcreage,") = 0 And Not gSubModule(Val(oAcreageBox.Tag)).DirtyFieldList = "All" Then
            gSubModule(Val(oAcreageBox.Tag)).DirtyFieldList &= ",TotalLotAcreage"
        End If
        If InStr(1, gSubModule(Val(oTripFactorBox.Tag)).DirtyFieldList & ",", ",WorkerTripFactor,") = 0 And Not gSubModule(Val(oTripFactorBox.Tag)).DirtyFieldList = "All" Then
            gSubModule(Val(oTripFactorBox.Tag)).DirtyFieldList &= ",WorkerTripFactor"
        End If

    End Sub
#End Region


    '-----------------------------------------------------------------------------------------------------------
    '   Control event handlers
    '-----------------------------------------------------------------------------------------------------------

    'special case for the phases drop down box
    Private Sub cbxPhaseName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxPhaseNameOffRoadEquipment.SelectedIndexChanged
        ' ChangePhase sets SelectedIndex with gDisableFieldChanges on, so this guard stops that
        ' change from calling ChangeToSubModule a second time.
        If gDisableFieldChanges = False Then

            Dim cbx As ComboBox
            cbx = CType(sender, ComboBox)

            Dim sTableName As String
            ' The submodule name is the first active submodule's table name with "tbl" removed,
            ' for example "tblOffRoadEquipment" becomes "OffRoadEquipment".
            sTableName = Replace(gSubModule(gActiveSubModules(1)).DataTableName, "tbl", "")

            If ChangeToSubModule(sTableName, cbx.Text, "") = False Then
                Exit Sub
            End If
        End If

    End Sub
    'previous phase
    Private Sub btnPreviousPhase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        ' Button63 steps back one phase and Button62 forward; both go through ChangePhase.
        ChangePhase(False)

    End Sub
    'next phase
    Private Sub btnNextPhase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        ChangePhase(True)

    End Sub
    'move to the next or previous phase in the phase drop down box
    Public Sub ChangePhase(ByVal up As Boolean)
        Dim cbx As ComboBox
        Dim lNewIndex As Long
        Dim sTableName As String

        ' Does nothing unless the first active submodule filters by phase. The combo is found by
        ' name, so "tblOffRoadEquipment" leads to cbxPhaseNameOffRoadEquipment, the combo the
        ' handler above listens to.
        If gSubModule(gActiveSubModules(1)).FiltersByPhase Then
            sTableName = Replace(gSubModule(gActiveSubModules(1)).DataTableName, "tbl", "")
            cbx = CType(GetControlByName("cbxPhaseName" & sTableName), ComboBox)
            ' IIf returns an Object that adds to the index under Option Strict Off. Going back
            ' from index 0 gives -1 and going past the last item gives Count, and both show the
            ' "No more phases" message.
            lNewIndex = cbx.SelectedIndex + IIf(up, 1, -1)
            If lNewIndex > cbx.Items.Count - 1 Or lNewIndex < 0 Then
                MsgBox("No more phases")
            Else
                ' The submodule switches first, using the item's "TextField" value as the phase
                ' name. The combo moves only if that switch succeeds, and it moves with change
                ' handling muted so the switch does not run twice.
                If ChangeToSubModule(sTableName, cbx.Items(lNewIndex)("TextField"), "") = False Then
                    Exit Sub
                End If
                gDisableFieldChanges = True
                cbx.SelectedIndex = lNewIndex
                gDisableFieldChanges = False
            End If
        End If
    End Sub
    'mark a changed field as dirty and run the triggers that depend on it
    Public Sub Field_Change(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Column As System.Windows.Forms.DataGridViewColumn = Nothing
        Dim SubModuleInfo As udtSubModuleInfo = Nothing

        If gDisableFieldChanges = False Then
            Dim Cell As DataGridViewCell
            Dim GridControl As DataGridView

            If InStr(1, gSubModule(Val(sender.tag)).DirtyFieldList & ",", "," & Replace(Replace(Replace(sender.name, "cbx", ""), "txt", ""), "chk", "") & ",") = 0 And Not gSubModule(Val(sender.tag)).DirtyFieldList = "All" Then
                gSubModule(Val(sender.tag)).DirtyFieldList &= "," & Replace(Replace(Replace(sender.name, "cbx", ""), "txt", ""), "chk", "")
            End If

            ' The historical energy check box runs triggers once for each energy-use grid row,
            ' from that row's land-use subtype cell. Every other control runs them once, from the
            ' control itself.
            If sender.name = "chkUsingHistoricalEnergyUseData" Then
                GridControl = CType(GetControlByName("DataGridEnergyUse"), DataGridView)
                ' After Exit For, Column still holds the column tagged "EnergyUseLandUseSubType",
                ' which the row loop below uses.
                For Each Column In GridControl.Columns
                    If Column.Tag = "EnergyUseLandUseSubType" Then Exit For
                Next
                For Each Row As DataGridViewRow In GridControl.Rows
                    Cell = Row.Cells(Column.Index)
                    ' The cascade bookkeeping is cleared and gCascadeTopLevel set before every
                    ' CheckForTriggers call, so each row starts its cascade with empty processed
                    ' lists.
                    gCascadeListProcessed = ""
                    gCascadeListProcessedGroupings = ""
                    gCascadeTopLevel = True
                    datagridhandling.CheckForTriggers(SubModuleInfo, True, Cell, Nothing, "")
                Next
            Else
                gCascadeListProcessed = ""
                gCascadeListProcessedGroupings = ""
                gCascadeTopLevel = True
                datagridhandling.CheckForTriggers(SubModuleInfo, True, Nothing, CType(sender, Control), "")
            End If
        End If
    End Sub
    'switchsubmodule
    Private Sub NextSubModule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click, Button135.Click, Button140.Click, Button148.Click, Button151.Click, Button160.Click, Button164.Click, Button171.Click, Button178.Click, Button183.Click, Button158.Click, Button167.Click, Button60.Click, Button37.Click, Button52.Click, Button54.Click, Button12.Click, Button56.Click, Button58.Click, Button64.Click, Button2.Click, Button83.Click, Button17.Click, Button33.Click, Button71.Click, Button78.Click, Button92.Click, Button97.Click, Button102.Click, Button107.Click, Button112.Click, Button153.Click
        'got to next tab

        Dim oTab2 As TabPage = sender.parent
        ' The clicked button's parent is its TabPage, and that page's parent is the TabControl to
        ' advance.
        Dim oTabParent As TabControl = CType(oTab2.Parent, TabControl)

        Dim oTab As TabControl = Nothing

        Do
            ' If this level has a later page, move to it. Otherwise the loop climbs to the
            ' TabControl holding the current one and tries again there.
            If oTabParent.SelectedIndex < oTabParent.TabPages.Count - 1 Then
                Dim i As Integer
                i = oTabParent.SelectedIndex + 1
                ' Looks up a nested TabControl for the destination page by name, with "SubModule"
                ' replaced by "Tab", so "SubModuleLandUse" looks for "TabLandUse". The second
                ' lookup replaces "Module" with "Tab". Any nested control found is reset to its
                ' first page before the page is shown. The name check skips the control being
                ' advanced.
                oTab = CType(GetControlByName(Replace(Replace(oTabParent.TabPages(i).Name, "SubModule", "Tab"), "Module", "xxx")), TabControl)
                If Not oTab Is Nothing Then
                    If Not oTab.Name = oTabParent.Name Then
                        oTab.SelectedIndex = 0
                    End If
                End If
                oTab = CType(GetControlByName(Replace(oTabParent.TabPages(i).Name, "Module", "Tab")), TabControl)
                If Not oTab Is Nothing Then
                    If Not oTab.Name = oTabParent.Name Then
                        oTab.SelectedIndex = 0
                    End If
                End If
                oTabParent.SelectedIndex = i
                Exit Do
            End If
            ' Climbing assumes each TabControl sits directly on a TabPage of an outer TabControl.
            oTab2 = CType(oTabParent.Parent, TabPage)
            oTabParent = CType(oTab2.Parent, TabControl)
        Loop
    End Sub
    'switchsubmodule
    Private Sub PreviousSubModule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click, Button136.Click, Button141.Click, Button147.Click, Button152.Click, Button163.Click, Button165.Click, Button172.Click, Button179.Click, Button184.Click, Button168.Click, Button61.Click, Button38.Click, Button53.Click, Button55.Click, Button13.Click, Button57.Click, Button59.Click, Button65.Click, Button3.Click, Button84.Click, Button18.Click, Button40.Click, Button72.Click, Button79.Click, Button93.Click, Button98.Click, Button103.Click, Button108.Click, Button113.Click, Button74.Click, Button154.Click
        'got to previous tab

        Dim oTab2 As TabPage = sender.parent
        ' Mirrors NextSubModule_Click but moves back one page at the nearest level that has an
        ' earlier page.
        Dim oTabParent As TabControl = CType(oTab2.Parent, TabControl)

        Dim oTab As TabControl = Nothing

        Do
            If oTabParent.SelectedIndex > 0 Then
                Dim i As Integer
                i = oTabParent.SelectedIndex - 1
                oTab = CType(GetControlByName(Replace(Replace(oTabParent.TabPages(i).Name, "SubModule", "Tab"), "Module", "xxx")), TabControl)
                If Not oTab Is Nothing Then
                    If Not oTab.Name = oTabParent.Name Then
                        ' Nested tab controls on the destination page open at their last page, so
                        ' stepping back lands at the end of the earlier section.
                        oTab.SelectedIndex = oTab.TabPages.Count - 1
                    End If
                End If
                oTab = CType(GetControlByName(Replace(oTabParent.TabPages(i).Name, "Module", "Tab")), TabControl)
                If Not oTab Is Nothing Then
                    If Not oTab.Name = oTabParent.Name Then
                        oTab.SelectedIndex = oTab.TabPages.Count - 1
                    End If
                End If

                oTabParent.SelectedIndex = i
                Exit Do
            End If
            oTab2 = CType(oTabParent.Parent, TabPage)
            oTabParent = CType(oTab2.Parent, TabControl)
        Loop

    End Sub
    'if user pages down within a datagrid to a new row, set default values
    Private Sub DataGrid_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridLandUseChange.DefaultValuesNeeded, DataGridSequestration.DefaultValuesNeeded, DataGridConstEquipMitigation.DefaultValuesNeeded, DataGridApplianceMitigation.DefaultValuesNeeded, DataGridPollutants.DefaultValuesNeeded, DataGridLandUse.DefaultValuesNeeded, DataGridOffRoadEquipment.DefaultValuesNeeded, DataGridTripsAndVMT.DefaultValuesNeeded, DataGridOnRoadDust.DefaultValuesNeeded, DataGridDemolition.DefaultValuesNeeded, DataGridGrading.DefaultValuesNeeded, DataGridArchitecturalCoating.DefaultValuesNeeded, DataGridVehicleTrips.DefaultValuesNeeded, DataGridVehicleEFAnnual.DefaultValuesNeeded, DataGridVehicleEFSummer.DefaultValuesNeeded, DataGridVehicleEFWinter.DefaultValuesNeeded, DataGridEnergyUse.DefaultValuesNeeded, DataGridWater.DefaultValuesNeeded, DataGridFireplaces.DefaultValuesNeeded, DataGridWoodstoves.DefaultValuesNeeded, DataGridConstructionPhase.DefaultValuesNeeded, DataGridSolidWaste.DefaultValuesNeeded, DataGridOperationalOffRoadEquipment.DefaultValuesNeeded

        ' A new row means the whole submodule must be saved, so the list becomes "All" and later
        ' field checks stop appending names.
        gSubModule(Val(sender.tag)).DirtyFieldList = "All"

        Dim i As Long
        For i = 1 To UBound(gActiveSubModules)
            ' The grid name, minus "DataGrid" and any "Summer", "Winter" or "Annual", must equal a
            ' table name without "tbl". So DataGridVehicleEFSummer, DataGridVehicleEFWinter and
            ' DataGridVehicleEFAnnual all match "tblVehicleEF". If no active submodule matches,
            ' the loop leaves i one past the upper bound and the error message is shown.
            If Replace(gSubModule(gActiveSubModules(i)).DataTableName, "tbl", "") = Replace(Replace(Replace(Replace(sender.name, "DataGrid", ""), "Summer", ""), "Winter", ""), "Annual", "") Then Exit For
        Next
        If i > UBound(gActiveSubModules) Then
            MsgBox("error")
        End If

        datagridhandling.ReloadGrid(gSubModule(gActiveSubModules(i)), e.Row)
    End Sub

    'check to see if we need to update the default values in the subtables
    Private Sub frmMain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The flag is cleared before any work, so repaints raised by DoEvents or by the reloads do
        ' not start the recalculation again.
        If gNeedDefaultRecalc = True Then
            gNeedDefaultRecalc = False
            Application.DoEvents()
            'recalc the defaults
            datagridhandling.ReloadEMFACEmissionsTables()
            datagridhandling.RecalcAllDefaults(CascadeDefaultsCheckbox.Checked)
            'redraw any tabs/grids to show the new values
            datagridhandling.ReloadPage()
            datagridhandling.ReloadPhaseCombos()
            ' Dirty lists are emptied from index 1 through the upper bound, so values produced by
            ' the recalculation are not counted as user changes.
            For i As Long = 1 To UBound(gSubModule)
                gSubModule(i).DirtyFieldList = ""
            Next
            gImportingDataFromFile = False
        End If

        'load the choices or don't depending on pressences of Winter and Summer emissions.
        datagridhandling.LoadSeasonChoices()

    End Sub


    ''' <summary>
    ''' Sets the PollutantSelection cell of every pollutant row to True and records
    ''' PollutantSelection as changed in the grid's submodule.
    ''' </summary>
    Private Sub btnSelectAllPollutants_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAllPollutants.Click
        Dim GridControl As DataGridView = CType(GetControlByName("DataGridPollutants"), DataGridView)
        Dim Column As System.Windows.Forms.DataGridViewColumn
        Dim iValueColumn As Integer

        ' The selection column is found by its Tag, and the last column carrying that tag wins.
        For Each Column In GridControl.Columns
            If Column.Tag = "PollutantSelection" Then iValueColumn = Column.Index
        Next

        For Each Row As DataGridViewRow In GridControl.Rows
            ' Selection is written to each row's cell as True here and False in
            ' btnClearAllPollutants_Click, as the grid is loaded (Mono's check box cell draws only these).
            Row.Cells(iValueColumn).Value = True
        Next
        If InStr(1, gSubModule(Val(GridControl.Tag)).DirtyFieldList & ",", ",PollutantSelection,") = 0 And gSubModule(Val(GridControl.Tag)).DirtyFieldList <> "All" Then gSubModule(Val(GridControl.Tag)).DirtyFieldList &= ",PollutantSelection" 'set in code, so no CellValidating marks it changed
    End Sub

    ''' <summary>
    ''' Same as the select-all handler, but writes False to every row's selection cell.
    ''' </summary>
    Private Sub btnClearAllPollutants_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllPollutants.Click
        Dim GridControl As DataGridView = CType(GetControlByName("DataGridPollutants"), DataGridView)
        Dim Column As System.Windows.Forms.DataGridViewColumn
        Dim iValueColumn As Integer

        For Each Column In GridControl.Columns
            If Column.Tag = "PollutantSelection" Then iValueColumn = Column.Index
        Next

        For Each Row As DataGridViewRow In GridControl.Rows
            Row.Cells(iValueColumn).Value = False
        Next
        If InStr(1, gSubModule(Val(GridControl.Tag)).DirtyFieldList & ",", ",PollutantSelection,") = 0 And gSubModule(Val(GridControl.Tag)).DirtyFieldList <> "All" Then gSubModule(Val(GridControl.Tag)).DirtyFieldList &= ",PollutantSelection" 'set in code, so no CellValidating marks it changed
    End Sub

    Public Sub Field_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'keep track of the component that last had the focus before the menu bar or button had focus
        'need to use this to paste the value into the control.. otherwise, focus will go to the menubar or button when selected and we'll lose the pop
        gLastControlFocus = CType(sender, Control)
        ' Only one of gLastControlFocus and gLastCellFocus is set at a time; DataGrid_CellEnter
        ' does the reverse.
        gLastCellFocus = Nothing
    End Sub
    Private Sub DataGrid_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridLandUseChange.CellEnter, DataGridSequestration.CellEnter, DataGridConstEquipMitigation.CellEnter, DataGridApplianceMitigation.CellEnter, DataGridPollutants.CellEnter, DataGridLandUse.CellEnter, DataGridOffRoadEquipment.CellEnter, DataGridTripsAndVMT.CellEnter, DataGridOnRoadDust.CellEnter, DataGridDemolition.CellEnter, DataGridGrading.CellEnter, DataGridArchitecturalCoating.CellEnter, DataGridVehicleTrips.CellEnter, DataGridVehicleEFAnnual.CellEnter, DataGridVehicleEFSummer.CellEnter, DataGridVehicleEFWinter.CellEnter, DataGridEnergyUse.CellEnter, DataGridWater.CellEnter, DataGridFireplaces.CellEnter, DataGridWoodstoves.CellEnter, DataGridConstructionPhase.CellEnter, DataGridSolidWaste.CellEnter, DataGridOperationalOffRoadEquipment.CellEnter
        Dim gridCtrl As DataGridView
        gridCtrl = CType(sender, DataGridView)
        ' Records the exact cell entered, so a later paste can go to it after a button or menu has
        ' taken focus.
        gLastCellFocus = gridCtrl.Rows(e.RowIndex).Cells(e.ColumnIndex)
        gLastControlFocus = Nothing
    End Sub

    '-----------------------------------------------------------------------------------------------------------
    '   Specially managed controls
    '-----------------------------------------------------------------------------------------------------------
    Private Sub txtDefaultLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDefaultLocation.TextChanged
        ' Every change to the default location is copied into txtLocation, which replaces anything
        ' typed there.
        txtLocation.Text = txtDefaultLocation.Text
    End Sub

End Class
