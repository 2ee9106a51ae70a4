' Routes navigation between the submodule pages of the tabbed main window and gives the rest of
' the program name-based access to its controls. Menu clicks and tab selections both reduce to a
' submodule name and call ChangeToSubModule. That function finds the matching gSubModule entry by
' its "tbl" table name and has datagridhandling save the page currently shown. It then switches
' the nested tab controls, copies the target's submodule list into gActiveSubModules, applies
' phase and season, and reloads. A flat list of every control, built once in the constructor,
' backs GetControlByName and the value getter and setter. The cancel and import buttons act only
' on gActiveSubModules, so they depend on the last successful navigation.
Imports System.Reflection
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents CascadeDefaultsCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents txtDefaultCleanPavedRoadPercentReduction As System.Windows.Forms.TextBox
    Friend WithEvents Label180 As System.Windows.Forms.Label

    ''' <summary>
    ''' Every control on the form in depth-first order, parent before its children. Slot 0 is left
    ''' as Nothing because GetControlList appends from index 1, and MatchControlName skips Nothing.
    ''' </summary>
    Friend frmMainCtlList() As Windows.Forms.Control
    ''' <summary>
    ''' Name wanted by the current GetControlByName call, kept in a field because the
    ''' Array.FindIndex predicate receives only the control.
    ''' </summary>
    Dim searchname As String

    ' Mono 6.8's GC can miss a new object stored in the last 512 bytes of an object over 8000 bytes
    ' (this form), leaving the field pointing at freed memory; Mono lays this value after every
    ' reference field, so those bytes hold none.
    Private ReferenceFreeTail As ReferenceFreeBytes
    Private Structure ReferenceFreeBytes
        ''' <summary>
        ''' Thirty-two Decimal fields of 16 bytes each fill exactly 512 bytes.
        ''' </summary>
        Dim D0, D1, D2, D3, D4, D5, D6, D7, D8, D9, D10, D11, D12, D13, D14, D15, D16, D17, D18, D19, D20, D21, D22, D23, D24, D25, D26, D27, D28, D29, D30, D31 As Decimal
    End Structure

    Private Sub ModulesMenuBar_Click(sender As Object, e As System.EventArgs) Handles _
        LandscapeEquipmentToolStripMenuItem.Click, VehicleEFToolStripMenuItem.Click, LandUseMitigationToolStripMenuItem.Click,
        CommuteMitigationToolStripMenuItem.Click, EnergyMitigationToolStripMenuItem.Click, WaterMitigationToolStripMenuItem.Click,
        WasteMitigationToolStripMenuItem.Click, LandUseChangeToolStripMenuItem.Click, SequestrationToolStripMenuItem.Click,
        OperationalOffRoadEquipmentToolStripMenuItem.Click, ProjectCharacteristicsToolStripMenuItem.Click, LandUseToolStripMenuItem.Click,
        ConstructionPhaseToolStripMenuItem.Click, OffRoadEquipmentToolStripMenuItem.Click, GradingToolStripMenuItem.Click,
        DemolitionToolStripMenuItem.Click, TripsAndVMTToolStripMenuItem.Click, OnRoadDustToolStripMenuItem.Click,
        ArchitecturalCoatingToolStripMenuItem.Click, VehicleTripsToolStripMenuItem.Click, RoadDustToolStripMenuItem.Click,
        WoodstovesToolStripMenuItem.Click, ConsumerProductsToolStripMenuItem.Click, AreaCoatingToolStripMenuItem.Click,
        EnergyUseToolStripMenuItem.Click, WaterToolStripMenuItem.Click, SolidWasteToolStripMenuItem.Click,
        ConstEquipMitigationToolStripMenuItem.Click, AreaMitigationToolStripMenuItem.Click, ReportingToolStripMenuItem.Click
        ' Every module menu item shares this handler, and the submodule name is the sender's name
        ' with the suffix removed. For example, "GradingToolStripMenuItem" gives "Grading", which
        ' ChangeToSubModule looks up as "tblGrading".
        ChangeToSubModule(Replace(sender.name, "ToolStripMenuItem", ""), "", "")
    End Sub

    ''' <summary>
    ''' Selecting fires before the tab actually changes, so cancelling it keeps the user on the
    ''' current page whenever ChangeToSubModule refuses to leave it. The handler walks from the
    ''' clicked page down to the innermost selected page to learn which submodule will really be
    ''' shown.
    ''' </summary>
    Private Sub Tab_Selecting(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.TabControlCancelEventArgs) _
        Handles TabVegetation.Selecting, TabMitigation.Selecting, TabTraffic.Selecting, _
        TabConstruction.Selecting, TabMobile.Selecting, TabVehicleEF.Selecting, TabArea.Selecting, Tab.Selecting

        'show something if main page tab selected changes
        'CASCADE all the way down the hierarchy and show the first page in each control displayed
        Dim vSeason As String = gSeason
        Dim objTabControl As TabControl = sender
        Dim objTabPage As TabPage = objTabControl.TabPages.Item(e.TabPageIndex)
        ' "SubModule" must be removed before "Module", otherwise "SubModuleGrading" would become
        ' "SubGrading". So "ModuleConstruction" gives "Construction" and "SubModuleGrading" gives
        ' "Grading".
        Dim strTemp As String = Replace(Replace(objTabPage.Name, "SubModule", ""), "Module", "")
        'see if subtab to show
        Select Case strTemp
            Case "Construction", "Mobile", "Area", "Vegetation", "Mitigation"
                ' Each top-level module page holds a nested TabControl named "Tab" plus the module
                ' name, and its selected page is the one that will appear.
                objTabControl = CType(objTabPage.Controls("Tab" & strTemp), TabControl)
                objTabPage = objTabControl.SelectedTab
                strTemp = Replace(objTabPage.Name, "SubModule", "")
            ' The Help page has no submodule: nothing to save or load.
            Case "Help"
                Exit Sub
        End Select

        'see if other page inside pagecontrol
        Select Case strTemp
            Case "Traffic"
                ' Traffic sits one level deeper, inside the Mitigation tabs, so one more descent
                ' is needed.
                objTabControl = CType(objTabPage.Controls("Tab" & strTemp), TabControl)
                objTabPage = objTabControl.SelectedTab
                strTemp = Replace(objTabPage.Name, "SubModule", "")
            Case "VehicleEFAnnual", "VehicleEFSummer", "VehicleEFWinter"
                ' The season is split off the page name. For example, "VehicleEFSummer" gives
                ' vSeason "Summer", then strTemp "VehicleEF", then vSeason "S".
                vSeason = Replace(strTemp, "VehicleEF", "")
                strTemp = Replace(strTemp, vSeason, "")
                vSeason = Mid(vSeason, 1, 1)
            Case "VehicleEF"
                ' The VehicleEF page itself holds a seasonal TabControl, so its selected page is
                ' found first and then split the same way.
                objTabControl = CType(objTabPage.Controls("Tab" & strTemp), TabControl)
                objTabPage = objTabControl.SelectedTab
                strTemp = Replace(objTabPage.Name, "SubModule", "")
                vSeason = Replace(strTemp, "VehicleEF", "")
                strTemp = Replace(strTemp, vSeason, "")
                vSeason = Mid(vSeason, 1, 1)
        End Select
        'display info for page found in control
        If ChangeToSubModule(strTemp, "", vSeason) <> True Then
            ' Cancelling here leaves the previously selected tab showing.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the outgoing page saved and the target was shown. While
    ''' gIinitializing is set, it does nothing and returns False.
    ''' </summary>
    Friend Function ChangeToSubModule(ByVal SubModuleName As String, Optional ByVal PhaseName As String = "",
                                      Optional ByVal Season As String = "") As Boolean
        Dim TargetTabIndexInArray As Long
        'before showing the new module, save old page (if shown and changed) and clear old one out 
        If Not gIinitializing Then
            ChangeToSubModule = False

            ' gSubModule entries start at index 1, so the search starts there and compares each
            ' DataTableName with "tbl" plus the requested name.
            TargetTabIndexInArray = 1
            While TargetTabIndexInArray <= UBound(gSubModule) AndAlso _
                gSubModule(TargetTabIndexInArray).DataTableName <> "tbl" & SubModuleName
                TargetTabIndexInArray = TargetTabIndexInArray + 1
            End While
            'if submodule name not found in array
            If TargetTabIndexInArray > UBound(gSubModule) And SubModuleName <> "Reporting" Then MsgBox("Error")

            'if reporting then don't change index so we can return to list page if needed
            If TargetTabIndexInArray > UBound(gSubModule) Then TargetTabIndexInArray = 0

            'if moving from project charac page, ensure all fields are populated
            If gSubModule(gMainSubmoduleOnPage).DataTableName = "tblProjectCharacteristics" Then
                ' Appending "" turns a Nothing SelectedValue into "", so an unset dropdown and an
                ' empty one both fail. Each Exit Function here returns False, which makes
                ' Tab_Selecting cancel the tab change.
                If cbxEMFAC_ID.SelectedValue & "" = "" Or cbxLocationScope.SelectedValue & "" = "" Then
                    MsgBox("You must enter a Project Location before navigating away from this page.")
                    Exit Function
                ElseIf cbxOperationalYear.SelectedValue & "" = "" Then
                    MsgBox("You must enter an Operational Year")
                    Exit Function
                ElseIf cbxClimateZone.SelectedValue & "" = "" Then
                    MsgBox("You must enter a Climate Zone")
                    Exit Function
                ElseIf cbxUrbanizationLevel.SelectedValue & "" = "" Then
                    MsgBox("You must enter an Urbanization Level")
                    Exit Function
                End If
            End If

            ' SavePage receives the current index, the target index and the cascade setting. If it
            ' returns False, nothing below runs and the globals keep pointing at the current page.
            If datagridhandling.SavePage(gMainSubmoduleOnPage, TargetTabIndexInArray, CascadeDefaultsCheckbox.Checked) Then
                Select Case SubModuleName
                    Case "Reporting"
                        ' Assigning SelectedTab raises the Selecting handlers again, so the IsNot
                        ' guards skip the assignment when the page is already shown.
                        Dim moduleReportingChoosen As TabPage = GetControlByName("ModuleReporting")
                        If Tab.SelectedTab IsNot moduleReportingChoosen Then Tab.SelectedTab = moduleReportingChoosen
                        ' Index 0 marks the reporting page, and SavePage is handed 0 as the
                        ' current page on the next navigation.
                        gMainSubmoduleOnPage = 0
                    Case Else
                        ' The inner tab is set before the outer one, so when Tab_Selecting
                        ' descends through SelectedTab it reaches this submodule rather than
                        ' whatever was selected before.
                        If gSubModule(TargetTabIndexInArray).SubTabPageToShow IsNot Nothing _
                            Then
                            If gSubModule(TargetTabIndexInArray).SubTabControlToShow.SelectedTab IsNot gSubModule(TargetTabIndexInArray).SubTabPageToShow _
                                Then gSubModule(TargetTabIndexInArray).SubTabControlToShow.SelectedTab = gSubModule(TargetTabIndexInArray).SubTabPageToShow
                        End If
                        If gSubModule(TargetTabIndexInArray).TabPageToShow IsNot Nothing _
                            Then

                            'if moving to a traffic page then go to mitigation tab first if not there
                            If gSubModule(TargetTabIndexInArray).SubTabControlToShow IsNot Nothing Then
                                ' Traffic pages live inside the SubModuleTraffic page of
                                ' TabMitigation, so that page must be selected for the Traffic
                                ' tabs to be reachable.
                                If gSubModule(TargetTabIndexInArray).SubTabControlToShow.Name = "TabTraffic" Then
                                    Dim tabMitigationChoosen As TabControl =
                                        GetControlByName("TabMitigation")
                                    Dim moduleTrafficChoosen As TabPage =
                                            GetControlByName("SubModuleTraffic")
                                    If tabMitigationChoosen.SelectedTab IsNot moduleTrafficChoosen Then _
                                        tabMitigationChoosen.SelectedTab = moduleTrafficChoosen
                                End If
                            End If

                            If Tab.SelectedTab IsNot gSubModule(TargetTabIndexInArray).TabPageToShow _
                                Then Tab.SelectedTab = gSubModule(TargetTabIndexInArray).TabPageToShow
                        End If

                        'change the list of active modules shown
                        ReDim gActiveSubModules(UBound(gSubModule(TargetTabIndexInArray).SubModulesToShowOnTab))
                        ' The copy starts at 1, matching the 1-based gSubModule indexes these
                        ' entries hold, and slot 0 keeps its default.
                        For i As Integer = 1 To UBound(gActiveSubModules)
                            gActiveSubModules(i) = gSubModule(TargetTabIndexInArray).SubModulesToShowOnTab(i)
                        Next i

                        If gSubModule(TargetTabIndexInArray).FiltersByPhase Then
                            ' An empty PhaseName leaves the submodule's remembered phase and
                            ' gPhaseName unchanged.
                            If PhaseName <> "" Then
                                gSubModule(TargetTabIndexInArray).PhaseName = PhaseName
                                gPhaseName = PhaseName
                            End If
                        End If
                        'set season variable if needed
                        If gSubModule(TargetTabIndexInArray).RequiresSeason Then
                            ' A season passed in is stored on both the submodule and gSeason.
                            ' Without one, gSeason is restored from the season the submodule last
                            ' used.
                            If Season <> "" Then
                                gSubModule(TargetTabIndexInArray).Season = Season
                                gSeason = Season
                            Else
                                gSeason = gSubModule(TargetTabIndexInArray).Season
                            End If
                        End If

                        datagridhandling.ReloadPage()
                        ' Updated only after the reload, so the next navigation saves this page as
                        ' the one being left.
                        gMainSubmoduleOnPage = TargetTabIndexInArray
                End Select
                ' Reached on both the reporting path and the normal path, but only after a
                ' successful save.
                ChangeToSubModule = True
            End If
        End If
    End Function


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ReDim frmMainCtlList(0)
        ' Built after InitializeComponent so every designer control exists. Controls added to the
        ' form later are not in the list and cannot be found by name.
        GetControlList(Me, frmMainCtlList)
    End Sub
    Sub GetControlList(ByRef obj As Control, ByRef objlist() As Control)
        For Each objChild As Control In obj.Controls
            ' Each append grows the array by one slot past its current upper bound. Starting from
            ' the single empty slot, the first control lands at index 1.
            Dim i As Long = UBound(objlist) + 1 'control list is 1 based - all other arrays should be 0 based
            ReDim Preserve objlist(i)
            objlist(i) = objChild
            ' Recursing right after appending the parent keeps each container ahead of its own
            ' children in the list.
            If objChild.HasChildren Then GetControlList(objChild, objlist)
        Next objChild
    End Sub
    Friend Function GetControlByName(ByVal ctlname As String) As Control
        searchname = ctlname
        ' The match ignores case, and FindIndex returns the first hit, so with duplicate names the
        ' control earliest in depth-first order wins.
        Dim i As Long = Array.FindIndex(frmMainCtlList, AddressOf MatchControlName)

        If i < 0 Then Return Nothing
        Return frmMainCtlList(i)
    End Function
    ''' <summary>
    ''' fieldtype selects the control and its name prefix: "B" is a CheckBox "chk", "DD" is a
    ''' ComboBox "cbx", types starting "RT" are a RichTextBox "txt", and anything else is a TextBox
    ''' "txt". A missing control or one of another type raises an exception inside the Try. The
    ''' message is shown and the function returns Nothing.
    ''' </summary>
    Friend Function GetControlValueByName(ByVal fieldname As String, ByVal fieldtype As String) As String
        Try
            Select Case fieldtype
                Case "B"
                    Dim ctlcheck As CheckBox = GetControlByName("chk" & fieldname)
                    ' IIf yields the Integer 1 or 0, which converts to the String "1" or "0", the
                    ' same value SetControlValueByName tests for.
                    GetControlValueByName = IIf(ctlcheck.Checked, 1, 0)
                Case "DD"
                    Dim ctlCBX As ComboBox
                    ctlCBX = GetControlByName("cbx" & fieldname)
                    ' Returns the bound value of the selected item, not its display text.
                    GetControlValueByName = ctlCBX.SelectedValue
                Case Else
                    If Mid(fieldtype, 1, 2) = "RT" Then
                        Dim ctltxt As RichTextBox
                        ctltxt = GetControlByName("txt" & fieldname)
                        GetControlValueByName = ctltxt.Text
                    Else
                        Dim ctltxt As TextBox
                        ctltxt = GetControlByName("txt" & fieldname)
                        GetControlValueByName = ctltxt.Text
                    End If
            End Select
        Catch ex As Exception
            MsgBox("Whoops, field " & fieldname & " missing on display")
        End Try

    End Function
    ''' <summary>
    ''' Same prefixes as GetControlValueByName. Types starting "RT" are set on a RichTextBox, and every
    ''' other non-"B", non-"DD" field is cast to TextBox.
    ''' </summary>
    Friend Sub SetControlValueByName(ByVal fieldname As String, ByVal fieldtype As String, ByVal fieldvalue As String)
        Try
            Select Case fieldtype
                Case "B"
                    Dim ctlcheck As CheckBox = GetControlByName("chk" & fieldname)
                    ' Only the exact string "1" checks the box, so "0", "", "True" or any other
                    ' value leaves it unchecked.
                    ctlcheck.Checked = fieldvalue = "1"
                Case "DD"
                    Dim ctlCBX As ComboBox
                    ctlCBX = GetControlByName("cbx" & fieldname)
                    ' Writes the displayed text rather than SelectedValue, so the item chosen is
                    ' the one whose display text matches the value.
                    ctlCBX.Text = fieldvalue
                Case Else
                    If Mid(fieldtype, 1, 2) = "RT" Then
                        Dim ctlrtxt As RichTextBox
                        ctlrtxt = GetControlByName("txt" & fieldname)
                        ' Same "txt" prefix as a plain text box; only the fieldtype decides
                        ' whether the control is cast to RichTextBox.
                        ctlrtxt.Text = fieldvalue
                    Else
                        Dim ctltxt As TextBox
                        ctltxt = GetControlByName("txt" & fieldname)
                        ctltxt.Text = fieldvalue
                    End If
            End Select
        Catch ex As Exception
            MsgBox("Whoops, field " & fieldname & " missing on display")
        End Try
    End Sub
    Private Function MatchControlName(ByVal ctl As Control) As Boolean
        ' Needed because slot 0 of frmMainCtlList is always Nothing.
        If ctl Is Nothing Then Return False
        Return LCase(ctl.Name) = LCase(searchname)
    End Function

    Private Sub ImportDBStructureToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles ImportToolStripMenuItem.Click
        ' Cleared so the steps that follow run as a normal rebuild rather than as a file import.
        gImportingDataFromFile = False
        ' After the database is rebuilt, the derived data is recomputed in order: phase numbers,
        ' EMFAC emission tables, then every default with cascading forced on. Only after that are
        ' the page and the phase dropdowns reloaded from the recomputed data.
        filehandling.CreateDBFromDesignDocument()

        queries.AssignPhaseNumbers()
        datagridhandling.ReloadEMFACEmissionsTables()
        datagridhandling.RecalcAllDefaults(True)
        datagridhandling.ReloadPage()
        datagridhandling.ReloadPhaseCombos()

        'set all dirty flags to no
        For i As Long = 1 To UBound(gSubModule)
            ' Every submodule, not just the active ones, is marked clean, so the freshly loaded
            ' data is not treated as unsaved user edits.
            gSubModule(i).DirtyFieldList = ""
        Next i
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles Button137.Click, Button142.Click,
                                                                          Button149.Click, Button166.Click,
                                                                          Button1.Click, Button16.Click,
                                                                          Button26.Click, Button31.Click,
                                                                          Button36.Click, Button41.Click,
                                                                          Button46.Click, Button66.Click,
                                                                          Button4.Click, Button85.Click,
                                                                          Button27.Click, Button42.Click,
                                                                          Button73.Click, Button87.Click,
                                                                          Button94.Click, Button99.Click,
                                                                          Button104.Click, Button109.Click,
                                                                          Button114.Click, Button156.Click,
                                                                          Button157.Click
        ' Discards edits by reloading the shown page from stored data without saving. The dirty
        ' lists of the submodules on the current tab are then cleared, so the next navigation has
        ' nothing to save from them.
        datagridhandling.ReloadPage()
        datagridhandling.ReloadPhaseCombos()
        For i As Long = 1 To UBound(gActiveSubModules)
            gSubModule(gActiveSubModules(i)).DirtyFieldList = ""
        Next i
    End Sub

    Private Sub btnImportCSV_Click(sender As Object, e As EventArgs) Handles Button49.Click, Button44.Click,
                                                                                                Button69.Click,
                                                                                                  Button39.Click,
                                                                                                  Button34.Click,
                                                                                                  Button29.Click,
                                                                                                  Button19.Click,
                                                                                                  Button9.Click,
                                                                                                  Button138.Click,
                                                                                                  Button143.Click,
                                                                                                  Button169.Click,
                                                                                                  Button5.Click,
                                                                                                  Button43.Click,
                                                                                                  Button28.Click,
                                                                                                  Button86.Click, Button76.Click, Button89.Click, Button88.Click, Button90.Click, Button100.Click, Button105.Click, Button95.Click, Button110.Click, Button115.Click, Button162.Click, Button155.Click, Button67.Click,
                 Button81.Click, Button80.Click, Button75.Click, Button82.Click
        Dim tablplist() As String, i As Long, id As Integer, strSQL As String

        ' MsgBox returns 1 (OK) or 2 (Cancel) for an OkCancel box, so only OK proceeds.
        id = MsgBox("Are you sure you want to delete what is displayed on this screen and replace it with data table(s) from file(s)?",
                    MsgBoxStyle.OkCancel)

        If id = 1 Then
            ' Set for the whole import loop and reset once the recalculation and reloads finish.
            gImportingDataFromFile = True
            'get list of tables to import
            For i = 1 To UBound(gActiveSubModules)
                ' One file dialog opens for each submodule on the current tab, in
                ' gActiveSubModules order. Only the first selected file, tablplist(0), is used.
                If filehandling.PickFileOpen(OpenFileDialog, tablplist, "", _
                                "Select File for Importing to " & gSubModule(gActiveSubModules(i)).SubModuleName, "*", False) Then
                    ' Tables are emptied only after a file is picked. If the user cancels the dialog,
                    ' the table keeps its data.
                    strSQL = "delete from " & gSubModule(gActiveSubModules(i)).DataTableName
                    queries.RunQuery(strSQL, Nothing)
                    If gSubModule(gActiveSubModules(i)).HasDefaultTable Then
                        ' The defaults table name comes from the data table name. For example,
                        ' "tblGrading" gives "defGrading", and Replace changes every "tbl" in the
                        ' name.
                        strSQL = "delete from " & Replace(gSubModule(gActiveSubModules(i)).DataTableName, "tbl", "def")
                        queries.RunQuery(strSQL, Nothing)
                    End If

                    'Fill table and redo form
                    If Mid(tablplist(0), Len(tablplist(0)) - 2) = "xls" Then
                        xl.FillTableFromExcel(gSubModule(gActiveSubModules(i)), tablplist(0))

                    Else
                        filehandling.FillTableFromFlatFile(gSubModule(gActiveSubModules(i)), tablplist(0), "")
                    End If
                    If gSubModule(gActiveSubModules(i)).DataTableName = "tblConstructionPhase" Then
                        ' Construction phase rows arrive from the file without the numbering that
                        ' queries.AssignPhaseNumbers provides.
                        queries.AssignPhaseNumbers()
                    End If
                End If

                ' The dirty list is cleared for every active submodule, including those whose file
                ' dialog was cancelled, so their unsaved edits are dropped too.
                gSubModule(gActiveSubModules(i)).DirtyFieldList = ""
            Next i
            datagridhandling.ReloadEMFACEmissionsTables()
            ' Defaults are recalculated only after every table is filled, and the user's cascade
            ' checkbox decides how far they propagate.
            datagridhandling.RecalcAllDefaults(CascadeDefaultsCheckbox.Checked)
            datagridhandling.ReloadPage()
            datagridhandling.ReloadPhaseCombos()
            gImportingDataFromFile = False

        End If

    End Sub
End Class
