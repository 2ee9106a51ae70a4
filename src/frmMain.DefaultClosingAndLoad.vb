Option Explicit On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridLandUse As System.Windows.Forms.DataGridView
    Friend WithEvents TabConstruction As System.Windows.Forms.TabControl
    Friend WithEvents SubModuleConstructionPhase As System.Windows.Forms.TabPage
    Friend WithEvents DataGridEnergyUse As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridWater As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridFireplaces As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridWoodstoves As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridOperationalOffRoadEquipment As System.Windows.Forms.DataGridView

    Private Sub btnDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button139.Click, Button144.Click, Button150.Click, Button170.Click, Button10.Click, _
   Button20.Click, Button30.Click, Button35.Click, Button45.Click, Button50.Click, Button70.Click, Button6.Click, Button7.Click, _
   Button32.Click, Button47.Click, Button77.Click, Button91.Click, Button96.Click, Button101.Click, Button106.Click, Button111.Click, Button116.Click, _
   Button48.Click, Button68.Click, Button173.Click

        '******************************************************************************************************
        'procedure:btnDefault_Click
        '
        'Purpose: Set the values in the application back to the defaults from the lookup tables
        '******************************************************************************************************
        Dim lastModuleIndex As Long
        Dim SubModuleTitle As String
        Dim sql As String
        Dim ColumnIndex As Integer
        Dim ColumnHeader As String
        Dim defaultColumnIndex As Integer
        Dim lookupvalues() As String
        Dim sTable As DataTable = New DataTable
        Dim thisctl As Control
        Dim ctl As Control
        Dim btn As Button
        Dim colValue As String
        Dim curDataRow As DataRow
        Dim defaultControlNames() As String
        Dim rowIndex As Integer
        Dim dgv As DataGridView
        Dim lastCell As DataGridViewCell
        Dim newCell As DataGridViewCell
        Dim curSubModule As Long
        Dim ChangeAllColumns As Boolean
        Dim DataGridColumn As DataGridViewColumn
        Dim dgvColumn As DataGridViewColumn
        Dim newRow As DataGridViewRow
        Dim newResponse As Integer
        Dim tab As TabPage
        Dim bPromptColumns As Boolean
        Dim bCurColumnOnly As Boolean
        Dim SelectionChanged As Boolean
        Dim LastModuleSet As Long

        ' Every handled control must be a Button. This cast runs outside the Try.
        btn = CType(sender, Button)

        SelectionChanged = False

        Try

            ' A selected grid cell wins over a focused text box when both are set.
            If Not gLastCellFocus Is Nothing Then
                'if there is currently a selected cell
                dgv = gLastCellFocus.DataGridView
                ' A grid sits either directly on its TabPage or one container deeper. Any other
                ' layout throws, and the catch below handles it.
                If TypeOf dgv.Parent Is TabPage Then
                    tab = CType(dgv.Parent, TabPage)
                Else
                    tab = CType(dgv.Parent.Parent, TabPage)
                End If
                ColumnIndex = gLastCellFocus.ColumnIndex 'index of column of selected cell
                rowIndex = gLastCellFocus.RowIndex 'index of row of selected cell
                ' The Tag holds the field name, and its default column is tagged "Default" plus
                ' that name, e.g. "Acres" pairs with "DefaultAcres".
                ColumnHeader = dgv.Columns.Item(ColumnIndex).Tag 'get header of selected cell
                newRow = dgv.Rows(gLastCellFocus.RowIndex)

                'loop through all columns of table to find the column index of the default column
                For Each DataGridColumn In dgv.Columns
                    If DataGridColumn.Tag = "Default" & ColumnHeader Then
                        defaultColumnIndex = DataGridColumn.Index
                        SelectionChanged = True
                        Exit For
                    End If
                Next
            ElseIf Not gLastControlFocus Is Nothing Then 'if there is a currently selected text box on the form
                'get parent name
                tab = DirectCast(sender.parent, TabPage)
                ' Drops the three-letter prefix, e.g. "txtAcres" gives "Acres".
                ColumnHeader = Mid(gLastControlFocus.Name, 4)
                'find default control
                ctl = GetControlByName(Replace(Mid(gLastControlFocus.Name, 1, 3), "cbx", "txt") & "Default" & ColumnHeader)
                If Not ctl Is Nothing Then
                    SelectionChanged = True
                End If
            End If

        Catch ex As Exception
            ' The catch only stops the reset when no tab was found. Otherwise it carries on with
            ' whatever was gathered before the error.
            If tab Is Nothing Then
                MsgBox("Could not get tab context")
                Exit Sub
            End If
        End Try
        If SelectionChanged Then
            SelectionChanged = False

            'setting gLastSubModule here depends on the last state of this variable.  it is
            'the last other module selected on the form.  get information
            'about default fields from this sub module
            If btn.Parent.Name = tab.Name Then 'we trust that the sender here is a button that is on the same tab as the last text box
                SubModuleTitle = Replace(Replace(Replace(Replace(Replace(tab.Name, "SubModule", ""), "Module", ""), "Annual", ""), "Summer", ""), "Winter", "")  'get name of tab for the submodule - this should have a name exactly equal to the datatable name with "tbl" replaced with "SubModule"
                ' The active submodule list is walked from index 1, so element 0 is never used.
                For lastModuleIndex = 1 To UBound(gActiveSubModules)
                    'go through and find the matching tab name to the sub module  driving the default button.  get information for that submodule
                    If Replace(gSubModule(gActiveSubModules(lastModuleIndex)).DataTableName, "tbl", "") = SubModuleTitle Then
                        SelectionChanged = True
                    End If
                    If Not dgv Is Nothing Then
                        If Replace(gSubModule(gActiveSubModules(lastModuleIndex)).DataTableName, "tbl", "") = Replace(Replace(Replace(Replace(dgv.Name, "DataGrid", ""), "Annual", ""), "Summer", ""), "Winter", "") Then 'go with the last selected datagridview over the name of the tab sometimes
                            ' Only a grid match sets LastModuleSet. After a text box selection it
                            ' stays 0, and the grid branch below then acts only in a full reset.
                            LastModuleSet = lastModuleIndex
                            SelectionChanged = True
                        End If
                    End If
                Next
            End If
        End If

        'if we couldn't figure out the last cell/textbox clicked on.  get answer on whether to clear all fields or not
        If Not SelectionChanged Then 'get what we supposedly last selected
            newResponse = MsgBox("CalEEMod cannot tell what fields you are trying to change to default.  To change all the values on this page to defaults, press 'OK'.", MsgBoxStyle.OkCancel)
            ' Cancel leaves every mode flag False. The loop below still walks all submodules but
            ' resets nothing.
            bPromptColumns = (newResponse = vbOK)
        Else
            newResponse = MsgBox("Select Yes if you want to change all values on this page to defaults.  Select No if you only want to change the value in the last field you were in to a default value." & IIf(Not gLastCellFocus Is Nothing, "Answer Yes for a second dialog about column options", ""), MsgBoxStyle.YesNoCancel)
            bPromptColumns = newResponse = vbYes
            bCurColumnOnly = newResponse = vbNo
            ChangeAllColumns = False
            If bPromptColumns And Not gLastCellFocus Is Nothing Then
                'if there is a grid, ask whether to change all columns on the list as well (explain it is not a reasonable thing to change everything and process)
                newResponse = MsgBox("Change columns and other values on this page to defaults?  Select No if you only want to change values in the last column you were in to defaults.", MsgBoxStyle.YesNoCancel)
                bPromptColumns = newResponse = vbYes
                ' Cancel on this second prompt leaves all three flags False, so the loop below
                ' changes nothing.
                ChangeAllColumns = (newResponse = vbNo)
            End If
        End If

        ' The cascade bookkeeping is cleared before any value is put back, so nothing recorded by
        ' an earlier change carries into this run.
        gCascadeListProcessed = ""
        gCascadeListProcessedGroupings = ""
        gCascadeTopLevel = True

        Me.Refresh()
        Cursor.Current = Cursors.WaitCursor

        'run through all active sub modules
        For curSubModule = 1 To UBound(gActiveSubModules)

            'handle the case of named grids having one tag for the row and another for the column.
            If gSubModule(gActiveSubModules(curSubModule)).HasLineID Then


                ' Seasonal submodules pick grid 1 for "A", 2 for "S" and 3 for anything else. All
                ' other submodules always use grid 1.
                dgv = gSubModule(gActiveSubModules(curSubModule)).DataGrid(IIf(gSubModule(gActiveSubModules(curSubModule)).RequiresSeason, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1)) 'PPP (Sub module table rows identified here)

                For Each DataGridColumn In dgv.Columns
                    ' InStr returns a position, and any nonzero value counts as True. So "Default"
                    ' anywhere in the Tag qualifies.
                    If InStr(1, DataGridColumn.Tag, "Default") Then

                        'figure out execution of the function by a combination of submodule, column setting overall and 
                        '1) changing all columns and sub modules - no column or submodule check required.
                        '2) not changing all columns but current column match and current submodule match
                        '3) default setting is finished completely

                        'if we changed a particular submodule and column index passed in an entry here was matched by a datagrid column
                        For Each dgvColumn In dgv.Columns
                            If dgvColumn.Tag = Replace(DataGridColumn.Tag, "Default", "") Then
                                For Each newRow In dgv.Rows
                                    If Not newRow.IsNewRow Then 'avoid the last invisible row

                                        ' Season suffixes are stripped so the three season grids
                                        ' share one table tag, e.g. "DataGridVehicleEFSummer"
                                        ' gives "tblVehicleEF".
                                        newRow.Tag = "tbl" & Replace(Replace(Replace(Replace(dgv.Name, "DataGrid", ""), "Annual", ""), "Summer", ""), "Winter", "")
                                        ' Three modes pass this test. A full reset touches every
                                        ' row of every default column. A column reset touches only
                                        ' the default column that had focus, in the matched
                                        ' submodule, on all rows. A single-field reset also needs
                                        ' the focused row.
                                        If (bPromptColumns Or (ChangeAllColumns And defaultColumnIndex = DataGridColumn.Index And curSubModule = LastModuleSet)) Or (bCurColumnOnly And defaultColumnIndex = DataGridColumn.Index And rowIndex = newRow.Index And curSubModule = LastModuleSet) Then
                                            ' In the column and single-field modes this already
                                            ' holds the same value. In a full reset it follows
                                            ' each default column in turn.
                                            defaultColumnIndex = DataGridColumn.Index
                                            ColumnIndex = dgvColumn.Index
                                            ' Reads the default column's value. Appending "" turns
                                            ' an empty cell into "" instead of Nothing.
                                            colValue = newRow.Cells(defaultColumnIndex).Value & ""
                                            sql = queries.GetFieldsAffectedByDropDownQueryString(gSubModule(gActiveSubModules(curSubModule)), dgvColumn.Tag, "", True)
                                            'populate sTable with the properties to set this value
                                            queries.RunQuery(sql, sTable)

                                            For Each curDataRow In sTable.Rows

                                                lastCell = newRow.Cells(ColumnIndex)
                                                ' Cleared on every lookup row so nothing from the
                                                ' previous row is handed on to the highlight and
                                                ' trigger checks.
                                                newCell = Nothing
                                                ctl = Nothing
                                                'get values for the lookup from the row.
                                                queries.GetLookupValuesForDefaultOrDropDown(curDataRow, lastCell, newRow, False, lookupvalues)
                                                datagridhandling.PutValueInCell(gSubModule(gActiveSubModules(curSubModule)), gActiveSubModules(curSubModule), True, lastCell, newRow, Nothing, IIf(curDataRow("IsDropDown") = 1, curDataRow("alwaysthedd") & "", ""), lookupvalues, dgvColumn.Tag, "", ForceBoolean(curDataRow("UserCanOverride")), colValue, True, newCell, ctl)
                                                datagridhandling.CheckHighlight(newCell, Nothing)
                                                ' Triggers are skipped in a full reset because this
                                                ' loop already resets every default column of every
                                                ' active submodule.
                                                If Not bPromptColumns Then
                                                    datagridhandling.CheckForTriggers(gSubModule(gActiveSubModules(curSubModule)), True, newCell, ctl, dgvColumn.Tag)
                                                End If
                                            Next curDataRow
                                        End If
                                    End If
                                Next newRow


                            End If
                        Next dgvColumn
                    End If
                Next

            Else


                'handle no grid situation (text fields and calendars mostly but also named columns)
                'handle all controls on this tab that are not grids (for this sub module only)

                queries.GetListOfDefaultControlNames(gSubModule(gActiveSubModules(curSubModule)).DataTableName, defaultControlNames)
                For ColumnIndex = 1 To UBound(defaultControlNames) 'range through all controls on the form


                    ' Stripping "Default" gives the value control, e.g. "txtDefaultAcres" gives
                    ' "txtAcres".
                    thisctl = GetControlByName(Replace(defaultControlNames(ColumnIndex), "Default", "")) 'PPP ctlname gets set here
                    ctl = GetControlByName(Replace(defaultControlNames(ColumnIndex), "cbx", "txt"))
                    ' In single-field mode ColumnHeader still holds the name taken from the
                    ' focused text box, so only that control matches. Every name in the list must
                    ' resolve to a control on the form.
                    If bPromptColumns Or (bCurColumnOnly And ColumnHeader = Mid(thisctl.Name, 4)) Then

                        ' In single-field mode this writes back the same name, so the test above
                        ' keeps matching only the focused control.
                        ColumnHeader = Mid(thisctl.Name, 4)
                        ' Check boxes are read as Boolean ("B"), all other controls as text ("T").
                        colValue = GetControlValueByName(Mid(ctl.Name, 4), IIf(Mid(thisctl.Name, 1, 3) = "chk", "B", "T")) 'last value for that control
                        sql = queries.GetFieldsAffectedByDropDownQueryString(gSubModule(gActiveSubModules(curSubModule)), ColumnHeader, "", True)
                        queries.RunQuery(sql, sTable)
                        For Each curDataRow In sTable.Rows

                            newCell = Nothing
                            ctl = Nothing
                            queries.GetLookupValuesForDefaultOrDropDown(curDataRow, Nothing, Nothing, False, lookupvalues)
                            datagridhandling.PutValueInCell(gSubModule(gActiveSubModules(curSubModule)), gActiveSubModules(curSubModule), True, Nothing, Nothing, thisctl, IIf(curDataRow("IsDropDown") = 1, curDataRow("alwaysthedd") & "", ""), lookupvalues, ColumnHeader, Mid(thisctl.Name, 1, 3), ForceBoolean(curDataRow("UserCanOverride")), colValue, True, newCell, ctl)
                            datagridhandling.CheckHighlight(Nothing, ctl)
                            If Not bPromptColumns Then
                                datagridhandling.CheckForTriggers(gSubModule(gActiveSubModules(curSubModule)), True, newCell, ctl, Mid(thisctl.Name, 4))
                            End If
                        Next curDataRow
                    End If
                Next ColumnIndex
            End If
        Next curSubModule
        Cursor.Current = Cursors.Arrow

    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim dialogresult As Integer
        Dim newResponse As Integer
        dialogresult = MsgBox("Do you want to save the current project before exiting? ", MsgBoxStyle.YesNoCancel)
        If dialogresult = vbCancel Then 'Cancel choice
            e.Cancel = True
        Else
            If dialogresult = vbYes Then 'Call procedure to save to previous file or came in via save as or otherwise no last usable project file
                Dim newFileNames() As String
                ' If the pages fail evaluation nothing is saved, but closing and the reset below
                ' still go ahead.
                If datagridhandling.SavePage(0, 0, True) Then 'All values set in datagrids were evaluated
                    If sender.name = "SaveAsToolStripMenuItem" Or gProjectFileName = "" Then
                        ' Returning here cancels the close, so the form stays open and the
                        ' reset below is skipped.
                        If Not filehandling.PickFileSave(SaveFileDialog, newFileNames, IIf(gProjectFileName = "", gDataDirectory, gProjectFileName), "Select Project File to Save to", "xls", False) Then
                            e.Cancel = True
                            Exit Sub
                        End If
                    Else
                        ReDim newFileNames(0)
                        newFileNames(0) = gProjectFileName
                    End If
                    ' Dir returns "" when the file is missing. An existing file is deleted before
                    ' the workbook is written.
                    If Dir(newFileNames(0)) <> "" Then
                        newResponse = MsgBox("File exists (" & newFileNames(0) & ").  To save to the same file, press 'OK'.  To save to a different location or with a different name, press 'Cancel,' go to Home in the menu bar and click 'Save As' in the dropdown menu.", MsgBoxStyle.OkCancel)
                        If newResponse = vbOK Then
                            Try
                                Kill(newFileNames(0))
                            Catch ex As Exception
                                MsgBox("Error: " & ex.ToString)
                                e.Cancel = True
                                Exit Sub
                            End Try

                        Else
                            e.Cancel = True
                            Exit Sub
                        End If
                    End If
                    ' The project name is updated before the write, so it changes even when
                    ' PutAllTablesIntoExcel returns False.
                    gProjectFileName = newFileNames(0)

                    Me.Refresh()
                    Cursor.Current = Cursors.WaitCursor
                    If xl.PutAllTablesIntoExcel(newFileNames(0)) Then
                        Cursor.Current = Cursors.Arrow
                        MsgBox("File was saved successfully.")
                    Else
                        Cursor.Current = Cursors.Arrow
                        e.Cancel = True
                        Exit Sub
                    End If
                    Cursor.Current = Cursors.Arrow
                End If
            End If
            Me.Refresh()
            Cursor.Current = Cursors.WaitCursor
            ClearAllTables()
            gPhaseName = ""
            ' The globals are reset before the reloads below, so those run with the annual season
            ' and no phase or EMFAC id.
            gSeason = "A"
            gEMFACID = ""
            gImportingDataFromFile = False
            datagridhandling.ReloadEMFACEmissionsTables()
            datagridhandling.RecalcAllDefaults(True)
            datagridhandling.ReloadPhaseCombos()

            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '******************************************************************************************************
        'procedure: frmMain_Load
        '
        'Purpose: initialize global structures and load screen with first - default screen that loads when the mdifrm loads
        '******************************************************************************************************

        Application.DoEvents()
        Cursor.Current = Cursors.WaitCursor
        InitializeDB()
        InitializeGlobals()

        ' Each name must resolve to a control. A Nothing result makes the SelectedTab assignment
        ' throw.
        CType(GetControlByName("TabConstruction"), TabControl).SelectedTab = CType(GetControlByName("SubModuleConstructionPhase"), TabPage)
        CType(GetControlByName("TabMobile"), TabControl).SelectedTab = CType(GetControlByName("SubModuleVehicleTrips"), TabPage)
        CType(GetControlByName("TabVehicleEF"), TabControl).SelectedTab = CType(GetControlByName("SubModuleVehicleEFAnnual"), TabPage)
        CType(GetControlByName("TabArea"), TabControl).SelectedTab = CType(GetControlByName("SubModuleWoodstoves"), TabPage)
        CType(GetControlByName("TabVegetation"), TabControl).SelectedTab = CType(GetControlByName("SubModuleLandUseChange"), TabPage)
        CType(GetControlByName("TabMitigation"), TabControl).SelectedTab = CType(GetControlByName("SubModuleConstEquipMitigation"), TabPage)
        CType(GetControlByName("TabTraffic"), TabControl).SelectedTab = CType(GetControlByName("SubModuleLandUseMitigation"), TabPage)
        ' Cleared only after the tab pages are selected, so those selections still happen while
        ' the flag is set.
        gIinitializing = False

        ChangeToSubModule("ProjectCharacteristics", "", "")
        datagridhandling.ReloadPhaseCombos()   'update phase dropdown lists
        ' With visual styles on, WinForms ignores custom header cell styles. Turning them off lets
        ' header colours show.
        DataGridPollutants.EnableHeadersVisualStyles = False
        DataGridLandUse.EnableHeadersVisualStyles = False
        DataGridConstructionPhase.EnableHeadersVisualStyles = False
        DataGridOffRoadEquipment.EnableHeadersVisualStyles = False
        DataGridTripsAndVMT.EnableHeadersVisualStyles = False
        DataGridOnRoadDust.EnableHeadersVisualStyles = False
        DataGridDemolition.EnableHeadersVisualStyles = False
        DataGridGrading.EnableHeadersVisualStyles = False
        DataGridArchitecturalCoating.EnableHeadersVisualStyles = False
        DataGridVehicleTrips.EnableHeadersVisualStyles = False
        DataGridVehicleEFAnnual.EnableHeadersVisualStyles = False
        DataGridVehicleEFSummer.EnableHeadersVisualStyles = False
        DataGridVehicleEFWinter.EnableHeadersVisualStyles = False
        DataGridWoodstoves.EnableHeadersVisualStyles = False
        DataGridFireplaces.EnableHeadersVisualStyles = False
        DataGridEnergyUse.EnableHeadersVisualStyles = False
        DataGridWater.EnableHeadersVisualStyles = False
        DataGridSolidWaste.EnableHeadersVisualStyles = False
        DataGridLandUseChange.EnableHeadersVisualStyles = False
        DataGridSequestration.EnableHeadersVisualStyles = False
        DataGridConstEquipMitigation.EnableHeadersVisualStyles = False
        DataGridApplianceMitigation.EnableHeadersVisualStyles = False
        DataGridOperationalOffRoadEquipment.EnableHeadersVisualStyles = False
        Cursor.Current = Cursors.Arrow

    End Sub

    Private Sub DataGrid_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridLandUseChange.CellClick, _
   DataGridSequestration.CellClick, DataGridConstEquipMitigation.CellClick, DataGridApplianceMitigation.CellClick, DataGridPollutants.CellClick, _
   DataGridLandUse.CellClick, DataGridOffRoadEquipment.CellClick, DataGridTripsAndVMT.CellClick, DataGridOnRoadDust.CellClick, DataGridDemolition.CellClick, _
   DataGridGrading.CellClick, DataGridArchitecturalCoating.CellClick, DataGridVehicleTrips.CellClick, DataGridVehicleEFAnnual.CellClick, DataGridVehicleEFSummer.CellClick, _
   DataGridVehicleEFWinter.CellClick, DataGridEnergyUse.CellClick, DataGridWater.CellClick, DataGridFireplaces.CellClick, _
   DataGridWoodstoves.CellClick, DataGridConstructionPhase.CellClick, DataGridSolidWaste.CellClick, DataGridOperationalOffRoadEquipment.CellClick
        Dim dgv As DataGridView
        Dim i As Long

        dgv = CType(sender, DataGridView)

        For i = 1 To UBound(gActiveSubModules)
            ' Season suffixes are stripped so all three season grids map to one table, e.g.
            ' "DataGridVehicleEFWinter" matches "tblVehicleEF".
            If Replace(gSubModule(gActiveSubModules(i)).DataTableName, "tbl", "") = Replace(Replace(Replace(Replace(sender.name, "DataGrid", ""), "Summer", ""), "Winter", ""), "Annual", "") Then
                Exit For
            End If
        Next

        ' With no match the For loop leaves i one past the upper bound.
        If i > UBound(gActiveSubModules) Then
            MsgBox("error")
            Exit Sub
        End If

        ' Header clicks report an index of -1 and are ignored.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If gSubModule(gActiveSubModules(i)).ForceComboboxColumns(e.ColumnIndex) Then
                ' The row is reloaded only while the cell is not yet a combo box or calendar cell.
                If Not TypeOf sender.rows(e.RowIndex).cells(e.ColumnIndex) Is DataGridViewComboBoxCell And Not TypeOf sender.rows(e.RowIndex).cells(e.ColumnIndex) Is CalendarCell Then
                    datagridhandling.ReloadGrid(gSubModule(gActiveSubModules(i)), dgv.Rows(e.RowIndex))
                End If
            End If
        End If
    End Sub

End Class
