' Event handlers of the main form that record which submodule fields were edited, run the report,
' finish grid setup after loading, and open the help PDF at a page chosen from the current focus.
' They share the global gSubModule array, indexed by the number stored in each control's Tag, and
' its DirtyFieldList, which is either a comma-separated list of field names or "All". Remarks
' boxes add names to that list, while row deletions and the cascade checkbox set it to "All". The
' report button sets gReportType and gSeason before recalculating, and the Timer1 grid index
' depends on gSeason. The timer handler re-arms itself whenever a grid has to be reloaded, so it
' repeats until every active grid passes.
Imports Microsoft.VisualBasic.CallType

Imports System.Math
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub txtRemarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLandUseChangeRemarks.TextChanged, txtSequestrationRemarks.TextChanged, txtConstEquipMitigationRemarks.TextChanged, txtLandUseMitigationRemarks.TextChanged, txtCommuteMitigationRemarks.TextChanged, txtAreaMitigationRemarks.TextChanged, txtEnergyMitigationRemarks.TextChanged, txtWaterMitigationRemarks.TextChanged, txtWasteMitigationRemarks.TextChanged, txtProjectCharacteristicsRemarks.TextChanged, txtLandUseRemarks.TextChanged, txtConstructionPhaseRemarks.TextChanged, txtOffRoadEquipmentRemarks.TextChanged, txtTripsAndVMTRemarks.TextChanged, txtOnRoadDustRemarks.TextChanged, txtDemolitionRemarks.TextChanged, txtGradingRemarks.TextChanged, txtArchitecturalCoatingRemarks.TextChanged, txtVehicleTripsRemarks.TextChanged, txtVehicleEFAnnualRemarks.TextChanged, txtVehicleEFSummerRemarks.TextChanged, txtVehicleEFWinterRemarks.TextChanged, txtRoadDustRemarks.TextChanged, txtWoodStovesRemarks.TextChanged, txtConsumerProductsRemarks.TextChanged, txtAreaCoatingRemarks.TextChanged, txtLandscapeEquipmentRemarks.TextChanged, txtEnergyUseRemarks.TextChanged, txtWaterRemarks.TextChanged, txtSolidWasteRemarks.TextChanged
        ' The field name is the control name without "txt"; for example, txtGradingRemarks gives
        ' "GradingRemarks". A comma is added after the list and around the name, so only a whole
        ' entry matches: ",GradingRemarks," is searched for in ",GradingRemarks,". Nothing is
        ' added once the list is "All". Val of an empty Tag gives 0.
        If InStr(1, gSubModule(Val(sender.tag)).DirtyFieldList + ",", "," + Replace(sender.name, "txt", "") + ",") = 0 And gSubModule(Val(sender.tag)).DirtyFieldList <> "All" Then
            gSubModule(Val(sender.tag)).DirtyFieldList = gSubModule(Val(sender.tag)).DirtyFieldList + "," + Replace(sender.name, "txt", "")
        End If
    End Sub

    Private Sub btnRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunReport.Click
        Dim Report As New frmReport
        ' "Mitigation Report" gives report type "M" and forces the annual season "A". Any other
        ' choice takes the season from the combobox's SelectedValue.
        gReportType = If(cbxSeason.Text = "Mitigation Report", "M", "NM")
        gSeason = If(gReportType = "M", "A", cbxSeason.SelectedValue)
        ' Defaults are cascaded before recalculation, so the emissions below are computed from the
        ' refreshed defaults.
        If CascadeDefaultsCheckbox.Checked = True Then
            datagridhandling.RecalcAllDefaults(True)
        End If
        ' A default udtSubModuleInfo and empty strings are passed to both calcs calls, and all
        ' three run before the report form is shown.
        Dim up As udtSubModuleInfo
        calcs.RecalculateEmissions(up, "", "")
        calcs.ReTotalEmissions(up, "", "")
        Call calcs.GetMaximumDailyEmissions()
        Report.Show()
    End Sub

    Private Sub DataGrid_UserDeletedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridLandUseChange.UserDeletedRow, DataGridSequestration.UserDeletedRow, DataGridConstEquipMitigation.UserDeletedRow, DataGridApplianceMitigation.UserDeletedRow, DataGridPollutants.UserDeletedRow, DataGridLandUse.UserDeletedRow, DataGridOffRoadEquipment.UserDeletedRow, DataGridTripsAndVMT.UserDeletedRow, DataGridOnRoadDust.UserDeletedRow, DataGridDemolition.UserDeletedRow, DataGridGrading.UserDeletedRow, DataGridArchitecturalCoating.UserDeletedRow, DataGridVehicleTrips.UserDeletedRow, DataGridVehicleEFAnnual.UserDeletedRow, DataGridVehicleEFSummer.UserDeletedRow, DataGridVehicleEFWinter.UserDeletedRow, DataGridEnergyUse.UserDeletedRow, DataGridWater.UserDeletedRow, DataGridFireplaces.UserDeletedRow, DataGridWoodstoves.UserDeletedRow, DataGridConstructionPhase.UserDeletedRow, DataGridSolidWaste.UserDeletedRow, DataGridOperationalOffRoadEquipment.UserDeletedRow
        ' A deleted row cannot be named as one field, so the whole submodule is marked "All". This
        ' also stops the remarks handler from adding names.
        gSubModule(Val(sender.tag)).DirtyFieldList = "All"
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim dg As DataGridView
        Dim i As Long, row As Integer, column As Integer
        ' The timer is switched off first and turned back on only after a reload. Each tick then
        ' retries until no grid needs reloading.
        Timer1.Enabled = False
        For i = 1 To UBound(gActiveSubModules)
            ' Submodules that need a season map "A" to grid 1, "S" to grid 2 and any other value
            ' to grid 3; the rest always use grid 1. For example, gSeason "S" gives grid 2.
            Dim gridIndex As Long = IIf(gSubModule(gActiveSubModules(i)).RequiresSeason, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1)
            dg = gSubModule(gActiveSubModules(i)).DataGrid(gridIndex)

            ' The grid is flagged as loaded in advance, and the flag is cleared again if a reload
            ' turns out to be needed.
            If Not (dg Is Nothing) And (gSubModule(gActiveSubModules(i)).SuccessfullyLoadedGrid(gridIndex) = False) Then
                gSubModule(gActiveSubModules(i)).SuccessfullyLoadedGrid(gridIndex) = True
                For column = 1 To dg.ColumnCount
                    ' The loops count from 1, but ForceComboboxColumns, Columns and Cells are
                    ' indexed from 0, hence the -1.
                    If gSubModule(gActiveSubModules(i)).ForceComboboxColumns(column - 1) = True Then
                        For row = 1 To dg.Rows.Count
                            If Not dg.Rows(row - 1).IsNewRow Then
                                ' If a column that must hold comboboxes has a cell that is neither
                                ' a combobox nor a CalendarCell, the grid is reloaded and left
                                ' unflagged, and the handler exits. Later submodules wait for the
                                ' next tick.
                                If Not TypeOf (dg.Rows(row - 1).Cells(column - 1)) Is DataGridViewComboBoxCell And Not TypeOf (dg.Rows(row - 1).Cells(column - 1)) Is CalendarCell Then
                                    datagridhandling.ReloadGrid(gSubModule(gActiveSubModules(i)), Nothing)
                                    gSubModule(gActiveSubModules(i)).SuccessfullyLoadedGrid(gridIndex) = False
                                    Timer1.Enabled = True
                                    Exit Sub
                                End If
                            End If
                        Next
                    Else

                        For row = 1 To dg.Rows.Count
                            If Not dg.Rows(row - 1).IsNewRow Then
                                ' Columns whose Tag contains "Default" are skipped for
                                ' highlighting, because InStr returns 0 only when the text is
                                ' absent.
                                If InStr(1, dg.Columns(column - 1).Tag, "Default") = 0 Then
                                    datagridhandling.CheckHighlight(dg.Rows(row - 1).Cells(column - 1), Nothing)
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmSplash.ShowDialog()
    End Sub

    Private Sub HelpOnTheCurrentPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpOnTheCurrentPageToolStripMenuItem.Click
        Dim i As Long
        Dim strteststring As String
        Dim PageNumber As Long = 0
        Dim p As TabPage
        Dim dg As DataGridView
        Try
            ' The reporting tab uses page 31, and project characteristics uses the first active
            ' submodule's page. Otherwise the tab page is taken from the last focused grid cell or
            ' control. Any exception here is ignored, so the fallbacks below still apply.
            If Tab.SelectedTab.Name = "ModuleReporting" Then
                PageNumber = 31
            ElseIf Tab.SelectedTab.Name = "ModuleProjectCharacteristics" Then
                PageNumber = gSubModule(gActiveSubModules(1)).HelpFilePageNumber
            ElseIf Not gLastCellFocus Is Nothing Then
                dg = gLastCellFocus.DataGridView
                p = dg.Parent
            ElseIf Not gLastControlFocus Is Nothing Then
                p = gLastControlFocus.Parent
            End If
        Catch msg As Exception
        End Try

        If PageNumber = 0 Then
            If Not p Is Nothing Then
                ' "SubModule" must be removed before "Module", or "Sub" would be left behind. For
                ' example, page "SubModuleGrading" becomes "Grading", which matches table
                ' "tblGrading".
                strteststring = Replace(Replace(p.Name, "SubModule", ""), "Module", "")
            End If
            For i = 1 To UBound(gActiveSubModules)
                If Replace(gSubModule(gActiveSubModules(i)).DataTableName, "tbl", "") = strteststring Then
                    Exit For
                ElseIf Not dg Is Nothing Then
                    ' If the page name does not match, the grid name without "DataGrid" is
                    ' compared to the table name instead.
                    If Replace(gSubModule(gActiveSubModules(i)).DataTableName, "tbl", "") = Replace(dg.Name, "DataGrid", "") Then
                        Exit For
                    End If
                End If
            Next
            ' When the loop ends without Exit For, i equals UBound plus 1, so this test tells
            ' whether a match was found.
            If i <= UBound(gActiveSubModules) Then
                PageNumber = gSubModule(gActiveSubModules(i)).HelpFilePageNumber
            End If
        End If
        ' Fallbacks: the last active submodule's page is used, and page 1 if that is also 0.
        If PageNumber = 0 Then
            PageNumber = gSubModule(gActiveSubModules(UBound(gActiveSubModules))).HelpFilePageNumber
        End If
        If PageNumber = 0 Then
            PageNumber = 1
        End If
        Try
            Dim regkey As Microsoft.Win32.RegistryKey
            ' The newest Reader version is the subkey name with the highest Val, where names that
            ' are not numbers count as 0. It is formatted to one decimal, so "11" becomes "11.0".
            ' A missing key leaves regkey as Nothing, and the resulting exception ends in the
            ' message box.
            regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\Adobe\\Acrobat Reader", False)
            Dim subkeyNames() As String = regkey.GetSubKeyNames()
            Dim nm As String
            Dim highestnumber As Single

            For Each nm In subkeyNames
                If Val(nm) > highestnumber Then
                    highestnumber = Val(nm)
                End If
            Next
            regkey.Close()
            regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\Adobe\\Acrobat Reader\\" & Strings.Format(highestnumber, "0.0") & "\\InstallPath", False)
            Dim AcrobatPath As String = regkey.GetValue("")
            regkey.Close()
            ' /n opens a new Reader window, and /A passes the page number and bookmark view for
            ' the help PDF in gDataDirectory.
            Shell("""" & AcrobatPath & "\acrord32"" /n /A page=" & PageNumber & "&pagemode=bookmarks """ & gDataDirectory & "\HelpFileCalEEMod.pdf""", AppWinStyle.NormalFocus)
        Catch msg As Exception
            MsgBox("Must have Acrobat Reader installed to utilize the help function", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CascadeDefaultsCheckbox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeDefaultsCheckbox.CheckedChanged
        If CascadeDefaultsCheckbox.Checked = True Then
            If Not gSubModule Is Nothing Then
                ' Marks the submodule of the page on screen, so its next save cascades. The
                ' Nothing check covers the period before submodules are loaded.
                gSubModule(gMainSubmoduleOnPage).DirtyFieldList = "All"
            End If
        End If
    End Sub

    Private Sub chkCleanPavedRoadCheck_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCleanPavedRoadCheck.CheckedChanged
        ' Unchecking is undone at once. Setting True a second time does not change the value, so
        ' the event does not fire again.
        chkCleanPavedRoadCheck.Checked = True
    End Sub

    Private Sub txtCleanPavedRoadPercentReduction_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCleanPavedRoadPercentReduction.TextChanged
        ' Empty or blank text becomes "0". The TextChanged event this raises finds non-empty text
        ' and stops.
        If txtCleanPavedRoadPercentReduction.Text.Trim.Length = 0 Then
            txtCleanPavedRoadPercentReduction.Text = 0
        End If
    End Sub
End Class
