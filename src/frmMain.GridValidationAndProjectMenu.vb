' Handles cell editing for the project's data grids and the project menu commands. One shared set
' of handlers serves every grid: each grid's Tag is read as an index into gSubModule, and edited
' columns are recorded by their column Tag in that submodule's comma-separated DirtyFieldList,
' unless the list is already "All". Edits to phase start date, end date, days per week or number
' of days are recalculated through an SQL expression run by queries.RunQuery, then passed to
' datagridhandling.CheckForTriggers. New and Open clear every table through ClearAllTables, reset
' the phase, season and emission-factor globals, reload defaults and the page, and clear each
' DirtyFieldList; Save writes all tables to an Excel file through xl.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs before a cell's edit is accepted. It records the column as dirty when the value really
    ''' differs, recalculates the linked phase date or day count, commits the edit, widens
    ''' user-editable combo lists, and fires triggers for the edited cell unless
    ''' gDisableFieldChanges is set.
    ''' </summary>
    Private Sub DataGrid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridLandUseChange.CellValidating, DataGridSequestration.CellValidating, DataGridConstEquipMitigation.CellValidating, DataGridApplianceMitigation.CellValidating, DataGridPollutants.CellValidating, DataGridLandUse.CellValidating, DataGridOffRoadEquipment.CellValidating, DataGridTripsAndVMT.CellValidating, DataGridOnRoadDust.CellValidating, DataGridDemolition.CellValidating, DataGridGrading.CellValidating, DataGridArchitecturalCoating.CellValidating, DataGridVehicleTrips.CellValidating, DataGridVehicleEFAnnual.CellValidating, DataGridVehicleEFSummer.CellValidating, DataGridVehicleEFWinter.CellValidating, DataGridEnergyUse.CellValidating, DataGridWater.CellValidating, DataGridFireplaces.CellValidating, DataGridWoodstoves.CellValidating, DataGridConstructionPhase.CellValidating, DataGridSolidWaste.CellValidating, DataGridOperationalOffRoadEquipment.CellValidating
        Dim oGridPointer As System.Windows.Forms.DataGridView
        Dim oCellPointer As System.Windows.Forms.DataGridViewCell
        Dim oLoopCell As System.Windows.Forms.DataGridViewCell
        Dim oComboCell As System.Windows.Forms.DataGridViewComboBoxCell
        Dim subModuleIdx As Long
        Dim colIdx As Long
        Dim oUpdateStuff As Boolean
        Dim oDummyTable As New DataTable
        Dim sSQL As String
        Dim oPhaseStartDate As String
        Dim oPhaseEndDate As String
        Dim lNumDaysWeek As Long
        Dim lNumDaysPhase As Long
        Dim oCalcTargetCell As DataGridViewCell
        Dim sCalcString As String
        Dim oModuleInfo As udtSubModuleInfo
        ' Static, so it keeps its value between calls; it is true only while this handler's own
        ' CommitEdit below is running.
        Static bCommittingEdit As Boolean


        oGridPointer = DirectCast(sender, System.Windows.Forms.DataGridView)

        ' The dirty check that follows compares numerically when both old and new text are
        ' numeric, after removing commas, so "1,000" replacing 1000 does not mark the column;
        ' otherwise it compares the strings. A column Tag is appended only once, giving a list
        ' such as ",NumDays,PhaseEndDate".
        oCellPointer = oGridPointer.Rows(e.RowIndex).Cells(e.ColumnIndex)

        ' set pointer to whether value changed 
        oUpdateStuff = oGridPointer.IsCurrentCellDirty Or oGridPointer.IsCurrentCellInEditMode And oCellPointer.Value & "" <> e.FormattedValue & "" 'Mono's grid never reports its current cell dirty

        ' apply code to flag columns as edited in the dirty field string

        If InStr(1, gSubModule(Val(sender.tag)).DirtyFieldList & ",", "," & oCellPointer.OwningColumn.Tag & ",") = 0 And gSubModule(Val(sender.tag)).DirtyFieldList <> "All" And IIf(IsNumeric(oCellPointer.Value & "") And IsNumeric(e.FormattedValue & ""), Val(Replace(oCellPointer.Value & "", ",", "")) <> Val(Replace(e.FormattedValue & "", ",", "")), oCellPointer.Value & "" <> e.FormattedValue & "") Then
            ' if new value is exact same as old value don't mark it as dirty
            gSubModule(Val(sender.tag)).DirtyFieldList &= "," & oCellPointer.OwningColumn.Tag
        End If
        ' oUpdateStuff is true when the cell is dirty, or when it is in edit mode and its text
        ' differs from the stored value (And binds tighter than Or). A dirty cell is left for
        ' CommitEdit further down.
        If oUpdateStuff And Not oGridPointer.IsCurrentCellDirty Then oCellPointer.Value = e.FormattedValue 'so the triggers below read the new value, as CommitEdit gives it elsewhere

        ' catch changes to fields and throw to calc engine
        If Not CBool(gDisableFieldChanges) Then
            ' Only the four phase-timing columns drive recalculation: editing NumDays recomputes
            ' PhaseEndDate, and editing any of the other three recomputes NumDays.
            If oCellPointer.OwningColumn.Tag = "NumDays" Or oCellPointer.OwningColumn.Tag = "NumDaysWeek" Or oCellPointer.OwningColumn.Tag = "PhaseEndDate" Or oCellPointer.OwningColumn.Tag = "PhaseStartDate" Then
                ' Reads the row through EditedFormattedValue so the cell still being edited
                ' contributes its typed text, and picks the target cell and the matching
                ' calculation template.
                For Each oLoopCell In oGridPointer.Rows(e.RowIndex).Cells
                    If oLoopCell.OwningColumn.Tag = "PhaseStartDate" Then oPhaseStartDate = CStr(oLoopCell.EditedFormattedValue & "")
                    If oLoopCell.OwningColumn.Tag = "PhaseEndDate" Then oPhaseEndDate = CStr(oLoopCell.EditedFormattedValue & "")
                    If oLoopCell.OwningColumn.Tag = "NumDaysWeek" Then lNumDaysWeek = Val(oLoopCell.EditedFormattedValue & "")
                    If oLoopCell.OwningColumn.Tag = "NumDays" Then lNumDaysPhase = Val(oLoopCell.EditedFormattedValue & "")

                    If oCellPointer.OwningColumn.Tag = "NumDays" Then
                        sCalcString = WeekdaySensitiveEndDateCalcString
                        If oLoopCell.OwningColumn.Tag = "PhaseEndDate" Then oCalcTargetCell = DirectCast(oLoopCell, System.Windows.Forms.DataGridViewCell)
                    Else
                        sCalcString = WeekdaySensitiveNumDaysCalcString
                        If oLoopCell.OwningColumn.Tag = "NumDays" Then oCalcTargetCell = DirectCast(oLoopCell, System.Windows.Forms.DataGridViewCell)
                    End If
                Next oLoopCell

                ' Needs a valid start date, plus a valid end date unless the end date is the value
                ' being computed from NumDays; otherwise nothing is recalculated and no extra
                ' triggers run.
                If IsDate(oPhaseStartDate) And (IsDate(oPhaseEndDate) Or oCellPointer.OwningColumn.Tag = "NumDays") Then
                    ' Placeholders become literal SQL text, with dates written as quoted strings
                    ' in yyyy/MM/dd form.
                    sCalcString = Replace(sCalcString, "[PhaseStartDate]", IIf(CStr(oPhaseStartDate) = "", "null", "'" & CDate(oPhaseStartDate).ToString("yyyy/MM/dd") & "'"))

                    If IsDate(oPhaseEndDate) Then
                        sCalcString = Replace(sCalcString, "[PhaseEndDate]", IIf(CStr(oPhaseEndDate) = "", "null", "'" & CDate(oPhaseEndDate).ToString("yyyy/MM/dd") & "'"))
                    End If

                    ' Val returns 0 for blank or non-numeric text, so a zero or missing count
                    ' becomes SQL null; for example, NumDaysWeek 5 becomes 5 and blank becomes
                    ' null.
                    sCalcString = Replace(sCalcString, "[NumDaysWeek]", IIf(lNumDaysWeek = 0, "null", CStr(lNumDaysWeek)))
                    sCalcString = Replace(sCalcString, "[NumDaysPhase]", IIf(lNumDaysPhase = 0, "null", CStr(lNumDaysPhase)))
                    ' The expression is evaluated by selecting it from a one-row derived table, so
                    ' its value is read from row 0, column calcresult.
                    sSQL = "select " & sCalcString & " as calcresult from (select 0 as junk) as q"
                    queries.RunQuery(sSQL, oDummyTable)


                    ' Writes the computed value straight into the target cell, for example the end
                    ' date when NumDays was edited.
                    oCalcTargetCell.Value = oDummyTable.Rows(0)("calcresult")

                    ' The edit is committed so the bound data holds the recalculated value before
                    ' triggers read it. Mono's CommitEdit validates the cell again: the flag keeps
                    ' that from recursing.
                    If Not bCommittingEdit Then
                        bCommittingEdit = True
                        oGridPointer.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                        bCommittingEdit = False
                    End If

                    ' Triggers run for the recalculated cell as well, so values that depend on it
                    ' are updated; the edited cell's own triggers run further down.
                    datagridhandling.CheckForTriggers(oModuleInfo, True, oCalcTargetCell, Nothing, "")

                End If

            End If
        End If


        ' added to expand combobox selections when user types in something not in list
        If TypeOf oCellPointer Is System.Windows.Forms.DataGridViewComboBoxCell Then
            oComboCell = DirectCast(oCellPointer, System.Windows.Forms.DataGridViewComboBoxCell)

            ' Only combo cells tagged UserCanEdit keep typed text that is not in their list;
            ' ExpandComboToIncludeValue adds it so the cell can hold it.
            If oComboCell.Tag = "UserCanEdit" Then
                datagridhandling.ExpandComboToIncludeValue(oComboCell, CStr(e.FormattedValue))

                If oGridPointer.IsCurrentCellDirty Then
                    oGridPointer.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                End If
                ' After any pending commit, the current cell is given the typed text directly.
                oGridPointer.CurrentCell.Value = e.FormattedValue

            End If


        Else
            ' Other cell types commit any pending edit here, so the bound data holds the new value
            ' before triggers run.
            If oGridPointer.IsCurrentCellDirty Then
                oGridPointer.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
            End If

        End If


        ' trigger calc of default pages
        ' any time the user changes a value from a default value on a landuse or construction page it is flagged and not updated with new defaults.
        ' along with this flag are flags for specific cells changed

        If Not CBool(gDisableFieldChanges) Then
            ' Finds the gSubModule entry whose DataTableName from its fourth character matches the
            ' grid name from its ninth; for example, grid DataGridWater gives "Water", matching
            ' table tblWater.
            For subModuleIdx = 1 To UBound(gSubModule)
                If Mid(gSubModule(subModuleIdx).DataTableName, 4) = Mid(oGridPointer.Name, 9) Then Exit For
            Next subModuleIdx

            ' Resets the cascade bookkeeping globals so the trigger run that starts here is
            ' treated as a new top-level cascade.
            gCascadeListProcessed = ""
            gCascadeListProcessedGroupings = ""
            gCascadeTopLevel = True

            If oUpdateStuff And oCellPointer.OwningRow.IsNewRow Then 'Mono's new row reads blank until its edit ends, so its triggers run after that
                ' BeginInvoke queues the trigger call on the grid's UI thread to run after this
                ' handler returns.
                oGridPointer.BeginInvoke(New MethodInvoker(Sub() datagridhandling.CheckForTriggers(oModuleInfo, True, DirectCast(oCellPointer, DataGridViewCell), Nothing, "")))
            ElseIf oUpdateStuff Then
                datagridhandling.CheckForTriggers(oModuleInfo, True, DirectCast(oCellPointer, DataGridViewCell), Nothing, "")
            End If

        End If

    End Sub


    ''' <summary>
    ''' Handles a value the grid cannot accept. It marks the column dirty, then either widens a
    ''' user-editable combo list to include the value or cancels the edit and clears the cell to
    ''' DBNull. It then commits and sets e.Cancel to True.
    ''' </summary>
    Private Sub DataGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridLandUseChange.DataError, DataGridSequestration.DataError, DataGridConstEquipMitigation.DataError, DataGridApplianceMitigation.DataError, DataGridPollutants.DataError, DataGridLandUse.DataError, DataGridOffRoadEquipment.DataError, DataGridTripsAndVMT.DataError, DataGridOnRoadDust.DataError, DataGridDemolition.DataError, DataGridGrading.DataError, DataGridArchitecturalCoating.DataError, DataGridVehicleTrips.DataError, DataGridVehicleEFAnnual.DataError, DataGridVehicleEFSummer.DataError, DataGridVehicleEFWinter.DataError, DataGridEnergyUse.DataError, DataGridWater.DataError, DataGridFireplaces.DataError, DataGridWoodstoves.DataError, DataGridConstructionPhase.DataError, DataGridSolidWaste.DataError, DataGridOperationalOffRoadEquipment.DataError
        Dim CellPointer As DataGridViewCell
        Dim oComboCell As DataGridViewComboBoxCell

        Dim oGridPointer As DataGridView

        oGridPointer = sender

        CellPointer = oGridPointer.Rows(e.RowIndex).Cells(e.ColumnIndex)

        ' catch changes in dirty fields
        If InStr(1, gSubModule(Val(sender.tag)).DirtyFieldList & ",", "," & CellPointer.OwningColumn.Tag & ",") = 0 And gSubModule(Val(sender.tag)).DirtyFieldList <> "All" Then
            ' Unlike the validating handler, this marks the column dirty without comparing the old
            ' and new values.
            gSubModule(Val(sender.tag)).DirtyFieldList &= "," & CellPointer.OwningColumn.Tag
        End If


        If TypeOf CellPointer Is System.Windows.Forms.DataGridViewComboBoxCell Then
            oComboCell = DirectCast(CellPointer, System.Windows.Forms.DataGridViewComboBoxCell)
            If (oComboCell.Tag = "UserCanEdit") Then
                ' Uses the cell's current value as the item to add.
                datagridhandling.ExpandComboToIncludeValue(oComboCell, CStr(oComboCell.Value))
            Else
                ' Any other cell has its edit cancelled and is cleared to DBNull before the commit
                ' below.
                oGridPointer.CancelEdit()
                oComboCell.Value = DBNull.Value
            End If

        Else
            oGridPointer.CancelEdit()
            CellPointer.Value = DBNull.Value
        End If
        oGridPointer.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)

        e.Cancel = True

    End Sub

    ''' <summary>
    ''' Lets UserCanEdit combo cells accept typed text by switching their editing control to
    ''' DropDown style; other combo cells keep the control's existing style.
    ''' </summary>
    Private Sub DataGrid_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridLandUseChange.EditingControlShowing, DataGridSequestration.EditingControlShowing, DataGridConstEquipMitigation.EditingControlShowing, DataGridApplianceMitigation.EditingControlShowing, DataGridPollutants.EditingControlShowing, DataGridLandUse.EditingControlShowing, DataGridOffRoadEquipment.EditingControlShowing, DataGridTripsAndVMT.EditingControlShowing, DataGridOnRoadDust.EditingControlShowing, DataGridDemolition.EditingControlShowing, DataGridGrading.EditingControlShowing, DataGridArchitecturalCoating.EditingControlShowing, DataGridVehicleTrips.EditingControlShowing, DataGridVehicleEFAnnual.EditingControlShowing, DataGridVehicleEFSummer.EditingControlShowing, DataGridVehicleEFWinter.EditingControlShowing, DataGridEnergyUse.EditingControlShowing, DataGridWater.EditingControlShowing, DataGridFireplaces.EditingControlShowing, DataGridWoodstoves.EditingControlShowing, DataGridConstructionPhase.EditingControlShowing, DataGridSolidWaste.EditingControlShowing, DataGridOperationalOffRoadEquipment.EditingControlShowing
        Dim oComboBox As DataGridViewComboBoxEditingControl
        Dim oComboCell As DataGridViewComboBoxCell
        Dim oDataGrid As DataGridView

        oDataGrid = DirectCast(sender, System.Windows.Forms.DataGridView)

        If TypeOf e.Control Is System.Windows.Forms.DataGridViewComboBoxEditingControl Then
            oComboBox = DirectCast(e.Control, System.Windows.Forms.DataGridViewComboBoxEditingControl)
            ' CurrentCell is the cell being edited, so it is a combo cell whenever the editing
            ' control is a combo.
            oComboCell = DirectCast(oDataGrid.CurrentCell, System.Windows.Forms.DataGridViewComboBoxCell)

            If oComboCell.Tag = "UserCanEdit" Then
                oComboBox.DropDownStyle = ComboBoxStyle.DropDown
            End If

        End If

    End Sub

    ''' <summary>
    ''' Starts an empty project after the user confirms with OK; Cancel leaves the current project
    ''' untouched.
    ''' </summary>
    Private Sub NewProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewProjectToolStripMenuItem.Click
        Dim Msg As String, Style As MsgBoxStyle, Response As Integer, i As Long

        'Put user-defined prompt in message. 
        Msg = "CalEEMod can only modify one project at a time.  If you would like to save changes to the current project, press 'Cancel,' go to Home in the menu bar can click 'Save As' in the dropdown menu.  If you would like to skip this step and open a new project, press 'OK'."
        Style = vbOKCancel
        Response = MsgBox(Msg, Style, "Make New Project") ' Display message.
        If Response = vbOK Then ' User chose OK.

            Me.Refresh()
            Cursor.Current = Cursors.WaitCursor

            ' Clearing comes first, so the defaults recalculated below start from empty tables.
            Call ClearAllTables()

            gPhaseName = ""
            gSeason = "A"
            gEMFACID = ""
            ' False here, unlike Open, because no file is being imported.
            gImportingDataFromFile = False

            ' Runs in this order: emission tables load, defaults are recalculated, then the page
            ' and phase combos are redisplayed from the new data.
            datagridhandling.ReloadEMFACEmissionsTables()
            ' True is the same flag that Open takes from CascadeDefaultsCheckbox.
            datagridhandling.RecalcAllDefaults(True)
            datagridhandling.ReloadPage()
            datagridhandling.ReloadPhaseCombos()

            ' Runs after the recalculation, so the new project starts with no column recorded as
            ' edited.
            For i = 1 To UBound(gSubModule)
                gSubModule(i).DirtyFieldList = ""
            Next i

            Cursor.Current = Cursors.Arrow

        End If

    End Sub
    ''' <summary>
    ''' Empties the results tables, tblRemarks, each submodule's data table and, where
    ''' HasDefaultTable is set, its default table, then reloads the page and phase combos. The
    ''' default table name is the data table name with "tbl" replaced by "def", e.g. tblWater gives
    ''' defWater.
    ''' </summary>
    Sub ClearAllTables()
        Dim sSQL As String
        Dim lSubModule As Long

        sSQL = "delete from clcEmissionsDetail"
        queries.RunQuery(sSQL)

        sSQL = "delete from clcEmissionsByPhase"
        queries.RunQuery(sSQL)

        sSQL = "delete from clcEmissionsTotals"
        queries.RunQuery(sSQL)

        sSQL = "delete from clcPhaseYearBreakdown"
        queries.RunQuery(sSQL)

        sSQL = "delete from tblRemarks"
        queries.RunQuery(sSQL)

        For lSubModule = 1 To UBound(gSubModule)
            sSQL = "delete from " & gSubModule(lSubModule).DataTableName
            queries.RunQuery(sSQL)

            If gSubModule(lSubModule).HasDefaultTable Then
                sSQL = "delete from " & Replace(gSubModule(lSubModule).DataTableName, "tbl", "def")
                queries.RunQuery(sSQL)
            End If

            ' The table is empty now, so no column counts as edited.
            gSubModule(lSubModule).DirtyFieldList = ""

        Next lSubModule

        datagridhandling.ReloadPage()
        datagridhandling.ReloadPhaseCombos()

    End Sub

    ''' <summary>
    ''' Same reset as New, but the tables are then filled from a chosen Excel file.
    ''' </summary>
    Private Sub OpenProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenProjectToolStripMenuItem.Click
        Dim aFiles() As String
        Dim Msg As String, Style As MsgBoxStyle, Response As Integer, i As Long

        'Put user-defined prompt in message. 
        Msg = "CalEEMod can only modify one project at a time.  If you would like to save changes to the current project, press 'Cancel,' go to Home in the menu bar can click 'Save As' in the dropdown menu.  If you would like to skip this step and open an existing project, press 'OK'."
        Style = vbOKCancel
        Response = MsgBox(Msg, Style, "Open Project") ' Display message.
        If Response = vbOK Then ' User chose OK.

            Me.Refresh()
            Cursor.Current = Cursors.WaitCursor

            ' Tables are cleared before the file dialog, so they are already empty if the user
            ' then cancels it.
            Call ClearAllTables()

            gPhaseName = ""
            gSeason = "A"
            gEMFACID = ""
            ' Stays True through the import and recalculation, and is set back to False on both
            ' the success and cancel paths.
            gImportingDataFromFile = True


            ' The dialog starts at the current project file, or at the data directory when no
            ' project is open.
            If filehandling.PickFileOpen(OpenFileDialog, aFiles, IIf(gProjectFileName = "", gDataDirectory, gProjectFileName), "Select Project File to Open", "xls", False) Then

                ' Only a file whose last three characters are "xls" is imported.
                ' CascadeDefaultsCheckbox is checked first, so RecalcAllDefaults below receives
                ' True.
                If Mid(aFiles(0), Len(aFiles(0)) - 2) = "xls" Then
                    CascadeDefaultsCheckbox.Checked = True
                    xl.FillAllTablesFromExcel(aFiles(0))
                    gProjectFileName = aFiles(0)
                End If

                ' data doesnt get redisplayed until user clicks to new page, unless you manually call ReloadPage here.
                queries.AssignPhaseNumbers()
                ' Same reload order as New, after phase numbers are assigned to the imported rows.
                datagridhandling.ReloadEMFACEmissionsTables()
                datagridhandling.RecalcAllDefaults(CascadeDefaultsCheckbox.Checked)
                datagridhandling.ReloadPage()
                datagridhandling.ReloadPhaseCombos()

                ' Clears the dirty lists last, so imported and recalculated values are not
                ' recorded as user edits.
                For i = 1 To UBound(gSubModule)
                    gSubModule(i).DirtyFieldList = ""
                Next i

                gImportingDataFromFile = False
                Cursor.Current = Cursors.Arrow

            Else
                gImportingDataFromFile = False
                Cursor.Current = Cursors.Arrow
            End If

        End If


    End Sub

    ''' <summary>
    ''' Serves both Save and Save As, which are told apart by the sender's name. Stops early when
    ''' SavePage returns False.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveAsToolStripMenuItem.Click
        Dim aFiles() As String
        Dim iResponse As Integer

        ' prompt to save data on the current page
        If Not datagridhandling.SavePage(0, 0, CascadeDefaultsCheckbox.Checked) Then Exit Sub

        ' A dialog appears for Save As, or for Save when no file name is known yet; otherwise the
        ' current project file is reused.
        If sender.name = "SaveAsToolStripMenuItem" Or gProjectFileName = "" Then
            If filehandling.PickFileSave(SaveFileDialog, aFiles, IIf(gProjectFileName = "", gDataDirectory, gProjectFileName), "Select Project File to Save to", "xls", False) Then
            Else
                Exit Sub
            End If
        Else
            ReDim aFiles(0)
            aFiles(0) = gProjectFileName
        End If

        ' Dir returns empty text for a missing file. An existing file is deleted with Kill only
        ' after the user presses OK (MsgBox returns 1).
        If Dir(aFiles(0)) <> "" Then
            iResponse = MsgBox("File exists (" & aFiles(0) & ").  To save to the same file, press 'OK'.  To save to a different location or with a different name, press 'Cancel,' go to Home in the menu bar and click 'Save As' in the dropdown menu.", vbOKCancel)
            If iResponse = 1 Then
                Try
                    ' If the delete fails, the error is shown and nothing is written.
                    Kill(aFiles(0))
                Catch tmpExp As Exception
                    MsgBox("Error: " & tmpExp.ToString)
                    Exit Sub
                End Try
            Else
                Exit Sub
            End If
        End If

        ' The project file name is updated once the overwrite check passes, before the write
        ' itself.
        gProjectFileName = aFiles(0)

        Me.Refresh()
        Cursor.Current = Cursors.WaitCursor


        ' The success message appears only when PutAllTablesIntoExcel returns True; the cursor is
        ' restored either way.
        If xl.PutAllTablesIntoExcel(aFiles(0)) Then
            Cursor.Current = Cursors.Arrow
            MsgBox("File was saved successfully.")
        End If

        Cursor.Current = Cursors.Arrow

    End Sub


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Exits the application without going through the save prompt.
        Application.Exit()

    End Sub


End Class
