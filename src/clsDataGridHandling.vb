Partial Public Class clsDataGridHandling

    ''' <summary>
    ''' Refreshes every submodule shown on the current page from the database. Submodules without a
    ''' LineID are form-based and go through ReloadFormBasedFields. The rest are grids and go
    ''' through ReloadGrid with Nothing, which rebuilds the whole grid. Submodules with remarks also
    ''' get their remark box refilled. The highlight list and cascade trackers are reset first
    ''' because CheckHighlight, called while fields reload, adds to the highlight list. The list
    ''' therefore ends up describing only what the reloaded page shows.
    ''' </summary>
    Friend Sub ReloadPage()
        ' The highlight list is kept comma-wrapped: "," means empty, each entry is found as
        ' ",Name," and appended as "Name,", so after one highlighted field it reads
        ' ",LotAcreage,". SavePage compares it with "," to decide whether any field differs from
        ' its default.
        gHighlightedFieldList = ","
        gCascadeListProcessed = "" 'start fresh
        gCascadeListProcessedGroupings = "" 'start fresh
        gCascadeTopLevel = True

        ' gActiveSubModules is used from index 1, and each entry is an index into gSubModule, not
        ' a submodule ID. With an upper bound of 0 nothing is reloaded.
        For SubmoduleCount = 1 To UBound(gActiveSubModules) 'for each DataGrid handling submodule for this page
            If gSubModule(gActiveSubModules(SubmoduleCount)).HasLineID = False Then
                ReloadFormBasedFields(gSubModule(gActiveSubModules(SubmoduleCount)))
            Else
                ReloadGrid(gSubModule(gActiveSubModules(SubmoduleCount)), Nothing)
            End If
            If gSubModule(gActiveSubModules(SubmoduleCount)).HasRemarks = True Then
                ReloadRemarkFields(gSubModule(gActiveSubModules(SubmoduleCount)))
            End If
        Next SubmoduleCount
    End Sub

    ''' <summary>
    ''' Saves the page and cascades recalculated defaults, returning True only when control reaches
    ''' the end; every Exit Function leaves the default False. It builds FinalRecalcModuleList from
    ''' submodules whose cascade was put off on an earlier save plus the page's active submodules,
    ''' and orders Land Use ahead of Project Characteristics. When a queued submodule is dirty it
    ''' clears the cascade state. If an active one is dirty it checks remarks and writes the active
    ''' submodules. It then cascades each queued submodule unless the move is only between paired
    ''' pages, and records in DefaultRecalcWasDelayed whether that cascade was skipped.
    ''' </summary>
    Friend Function SavePage(ByVal PrevSubModuleID As Long, ByVal NextSubModuleID As Long, ByVal CascadeDefaults As Boolean) As Boolean 'returns True if successful save, False if error results in not saving
        Dim TempTable As New DataTable
        Dim SubModuleCount As Long = 0
        Dim RecalcLandUses As Boolean = False
        ' Declared with upper bound 0 because SubModuleCount is still 0 here. Slot 0 is never
        ' filled and every loop over the list starts at 1.
        Dim FinalRecalcModuleList(SubModuleCount) As Long
        Dim I As Long
        Dim J As Long
        Dim K As Long
        Dim RecalcCharacteristics As Boolean
        Dim MovedSubModuleID As Long
        Dim MoveFromIndex As Long
        Dim ManualSaveCheckNextOnly As Boolean
        Dim CascadeSubModule As udtSubModuleInfo

        'track what calcs should be done
        For I = 1 To UBound(gSubModule)
            ' A submodule flagged here had its cascade skipped on an earlier save (the flag is set
            ' at the end of this function), so it is queued again. It forces the recalculation
            ' only if it also still holds dirty fields.
            If gSubModule(I).DefaultRecalcWasDelayed = True Then
                SubModuleCount = SubModuleCount + 1
                ReDim Preserve FinalRecalcModuleList(SubModuleCount)
                FinalRecalcModuleList(SubModuleCount) = I
                If gSubModule(I).DirtyFieldList <> "" Then
                    RecalcLandUses = True
                End If
            End If
        Next I

        ' Appends each active submodule not already queued. The inner For leaves J at the matching
        ' slot, or at UBound+1 when nothing matches, in which case the list grows by one. E.g.
        ' with list (_,3,5), active 5 stops at J=2 and rewrites the same value; active 7 runs J to
        ' 3, and the list grows to (_,3,5,7).
        For I = 1 To UBound(gActiveSubModules)
            For J = 1 To UBound(FinalRecalcModuleList)
                If FinalRecalcModuleList(J) = gActiveSubModules(I) Then
                    Exit For
                End If
            Next J
            If J > UBound(FinalRecalcModuleList) Then
                ReDim Preserve FinalRecalcModuleList(J)
            End If
            FinalRecalcModuleList(J) = gActiveSubModules(I) 'add to user detected dirty grids
            ' Dirty fields on an active submodule set both flags. RecalcCharacteristics alone
            ' gates the remark check and the writing of the page's submodules below.
            If gSubModule(gActiveSubModules(I)).DirtyFieldList <> "" Then
                RecalcLandUses = True
                RecalcCharacteristics = True
            End If
        Next I

        ' VB's And binds tighter than Or, so this is True for a move from Project Characteristics
        ' to Land Use, for the reverse move, or for a save that stays on the same non-zero
        ' submodule. VB's And and Or do not short-circuit, so both gSubModule lookups always run
        ' and both IDs must be valid indexes. When True the cascade is skipped and the queued
        ' submodules stay flagged for the next save.
        ManualSaveCheckNextOnly = (gSubModule(PrevSubModuleID).DataTableName = "tblProjectCharacteristics" And gSubModule(NextSubModuleID).DataTableName = "tblLandUse" Or gSubModule(NextSubModuleID).DataTableName = "tblProjectCharacteristics" And gSubModule(PrevSubModuleID).DataTableName = "tblLandUse") Or PrevSubModuleID = NextSubModuleID And PrevSubModuleID <> 0

        'swap project characteristics and land use in the recalc order
        For I = 1 To UBound(FinalRecalcModuleList)
            ' Puts Land Use ahead of Project Characteristics. MoveFromIndex records where
            ' Characteristics sits, and a later Land Use entry swaps with it, so (_,PC,X,LU)
            ' becomes (_,LU,X,PC). When Land Use already comes first, MoveFromIndex is still 0 on
            ' reaching it and nothing moves.
            If gSubModule(FinalRecalcModuleList(I)).DataTableName = "tblProjectCharacteristics" Then
                MoveFromIndex = I
            End If
            If gSubModule(FinalRecalcModuleList(I)).DataTableName = "tblLandUse" And MoveFromIndex <> 0 Then
                MovedSubModuleID = FinalRecalcModuleList(I)
                FinalRecalcModuleList(I) = FinalRecalcModuleList(MoveFromIndex)
                FinalRecalcModuleList(MoveFromIndex) = MovedSubModuleID
            End If
        Next I

        ' Everything below, including the writes, runs only when some queued submodule is dirty.
        ' Otherwise the function just clears the highlight list and returns True.
        If RecalcLandUses = True Then
            gCascadeListProcessed = ""
            gCascadeListProcessedGroupings = "" 'start fresh
            gCascadeTopLevel = True
            ' Empties the dependency tracking list that the cascade fills. Entries are used from
            ' index 1; each holds a field name, its submodule and a waiting list that becomes
            ' "done" once processed.
            ReDim gCascadeFieldTracking(0)
            If RecalcCharacteristics = True Then
                If gHighlightedFieldList <> "," And gSubModule(gMainSubmoduleOnPage).HasRemarks = True Then
                End If

                For I = 1 To UBound(gActiveSubModules) 'verify text entered for all changes from defaults
                    ' With some field highlighted, every active submodule with remarks must have
                    ' remark text. When the main submodule is Project Characteristics all of them
                    ' are checked; on other pages the Project Characteristics submodule is exempt
                    ' (And binds before Or inside the brackets). The check runs before any write,
                    ' so leaving here saves nothing.
                    If gHighlightedFieldList <> "," And gSubModule(gActiveSubModules(I)).HasRemarks = True And _
                            (gSubModule(gMainSubmoduleOnPage).DataTableName = "tblProjectCharacteristics" Or _
                            gSubModule(gMainSubmoduleOnPage).DataTableName <> "tblProjectCharacteristics" And gSubModule(gActiveSubModules(I)).DataTableName <> "tblProjectCharacteristics") Then
                        ' The remark control name is the table name without "tbl", then the season
                        ' word for seasonal submodules (A gives Annual, S gives Summer, anything
                        ' else Winter), then "Remarks". A seasonal tblWater in season S is read as
                        ' "WaterSummerRemarks". Appending "" makes Nothing count as blank.
                        If Trim(frmMain.GetControlValueByName(Replace(gSubModule(gActiveSubModules(I)).DataTableName, "tbl", "") & IIf(gSubModule(gActiveSubModules(I)).RequiresSeason = True, IIf(gSeason = "A", "Annual", IIf(gSeason = "S", "Summer", "Winter")), "") & "Remarks", "RT") & "") = "" Then
                            MsgBox("You have entered a non-default value (highlighted in yellow).  You must provide reason or justification (e.g., cite updated reference) for the change in the Remarks before continuing.  To restore the defaults on this page, press the 'Default' button.")
                            Exit Function
                        End If
                    End If
                Next I

                ' Writes each active submodule and its remarks, stopping at the first failed
                ' write. Submodules written before the failure stay written.
                For I = 1 To UBound(gActiveSubModules) 'for each DataGrid handling submodule for this page
                    If gSubModule(gActiveSubModules(I)).HasLineID = False Then
                        If SaveFormBasedFieldsToDatabase(gSubModule(gActiveSubModules(I))) = False Then
                            Exit Function
                        End If
                    Else
                        If SaveDataEntryGridToDatabase(gSubModule(gActiveSubModules(I))) = False Then
                            Exit Function
                        End If
                    End If
                    If gSubModule(gActiveSubModules(I)).HasRemarks = True Then
                        If SaveRemarksToDatabase(gSubModule(gActiveSubModules(I))) = False Then
                            Exit Function
                        End If
                    End If
                Next I
            End If

            If ManualSaveCheckNextOnly = False Then 'skip this part if we're just moving between two pages of first level submodules (like going from Construction to Off-Road Equipment)
                ' Runs the cascade once per queued submodule in list order, so Land Use is
                ' cascaded before Project Characteristics when both are queued.
                For I = 1 To UBound(FinalRecalcModuleList) 'do all calcs for dirty fields
                    'instead of reseting each submodule, process submodules affected by project characteristics before processing landuse
                    If gSubModule(FinalRecalcModuleList(I)).DataTableName = "tblProjectCharacteristics" Then
                        ' Project Characteristics may change EMFAC_ID. When it did not,
                        ' ",EMFAC_ID" is marked processed so the cascade does not start from it.
                        ' The flag is then cleared, since ReloadEMFACEmissionsTables only ever
                        ' sets it.
                        ReloadEMFACEmissionsTables()
                        If gEMFACIDHasChanged = False Then gCascadeListProcessed = gCascadeListProcessed & ",EMFAC_ID"
                        gEMFACIDHasChanged = False
                        ' Fields that the other queued submodules do not show are marked processed
                        ' so this cascade leaves them alone, unless that submodule was itself put
                        ' off earlier. The list is appended as it stands, so it must already be in
                        ' the ",Name" form that the InStr checks search for.
                        For J = 1 To UBound(FinalRecalcModuleList)
                            If I <> J And gSubModule(FinalRecalcModuleList(J)).DefaultRecalcWasDelayed = False Then 'don't process fields that are already processed unless defaults were previously delayed
                                gCascadeListProcessed = gCascadeListProcessed & gSubModule(FinalRecalcModuleList(J)).NotActuallyShowingList 'don't process fields that are already processed
                            End If
                        Next J
                    End If
                    ' Construction phases always count PhaseNumber as dirty and Land Use always
                    ' counts LandUseType, unless the list is "All". The test appends "," so a name
                    ' at the end still matches: ",StartDate" becomes ",StartDate,PhaseNumber",
                    ' while ",PhaseNumber" is left alone.
                    If gSubModule(FinalRecalcModuleList(I)).DataTableName = "tblConstructionPhase" Then
                        If InStr(1, gSubModule(FinalRecalcModuleList(I)).DirtyFieldList & ",", ",PhaseNumber,") = 0 And gSubModule(FinalRecalcModuleList(I)).DirtyFieldList <> "All" Then
                            gSubModule(FinalRecalcModuleList(I)).DirtyFieldList = gSubModule(FinalRecalcModuleList(I)).DirtyFieldList & ",PhaseNumber"
                        End If
                    Else
                        If gSubModule(FinalRecalcModuleList(I)).DataTableName = "tblLandUse" Then
                            If InStr(1, gSubModule(FinalRecalcModuleList(I)).DirtyFieldList & ",", ",LandUseType,") = 0 And gSubModule(FinalRecalcModuleList(I)).DirtyFieldList <> "All" Then
                                gSubModule(FinalRecalcModuleList(I)).DirtyFieldList = gSubModule(FinalRecalcModuleList(I)).DirtyFieldList & ",LandUseType"
                            End If
                        End If
                    End If
                    ' Marks the next CheckForTriggers call as outermost. That call then resets the
                    ' forcing globals, owns the progress bar and may renumber phases when done.
                    gCascadeTopLevel = True
                    ' onScreenOnly is the inverse of CascadeDefaults, so cascading defaults means
                    ' the off-screen lookups also run.
                    CheckForTriggers(gSubModule(FinalRecalcModuleList(I)), Not (CascadeDefaults), Nothing, Nothing, "")
                    Dim StillProcessing As Boolean = True
                    Dim MaximumWaitingOnForTopLevel As Long
                    frmMain.ProgressBar1.Visible = True
                    frmMain.ProgressBar1.Value = 0
                    frmMain.ProgressBar1.Maximum = 0
                    frmMain.Refresh()
                    Cursor.Current = Cursors.WaitCursor
                    ' Repeats passes over gCascadeFieldTracking until a pass finds no entry still
                    ' waiting. An entry with an empty waiting list is processed once and set to
                    ' "done". The bound is reread on every iteration, so entries added by a
                    ' cascade during a pass are reached in that same pass.
                    Do While StillProcessing = True
                        StillProcessing = False
                        J = 1
                        MaximumWaitingOnForTopLevel = 0
                        ' Grows the progress maximum by the list length on each pass, and again
                        ' whenever the next step would pass it, so setting Value never exceeds
                        ' Maximum.
                        frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + UBound(gCascadeFieldTracking)
                        Do While J <= UBound(gCascadeFieldTracking)
                            If frmMain.ProgressBar1.Value + 1 > frmMain.ProgressBar1.Maximum Then
                                frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + UBound(gCascadeFieldTracking)
                            End If
                            frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
                            frmMain.lblWaitMessage.Text = ""
                            frmMain.lblWaitMessage.Refresh()
                            If gCascadeFieldTracking(J).waitingonfieldlist = "" Then 'field is ready to be processed
                                ' CascadeSubModule is never assigned in this function, so its
                                ' default structure value is passed.
                                queries.PutFieldInCascadeList(gCascadeFieldTracking(J).fieldname, CascadeSubModule, Nothing, Nothing)
                                gCascadeFieldTracking(J).waitingonfieldlist = "done"
                                ' Each field name is cascaded once per save. It is added to
                                ' gCascadeListProcessed before CheckForTriggers runs, so nested
                                ' calls that reach it again skip it. Brackets are stripped from
                                ' the name passed as the trigger.
                                If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(J).fieldname & ",") = 0 Then
                                    gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(J).fieldname
                                    frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(J).fieldname & " and related"
                                    frmMain.lblWaitMessage.Refresh()
                                    CheckForTriggers(CascadeSubModule, Not (CascadeDefaults), Nothing, Nothing, Replace(Replace(gCascadeFieldTracking(J).fieldname, "[", ""), "]", ""))
                                End If
                                ' The constants of each submodule cascade once per save, tracked
                                ' by the marker "<SubModuleID>Constant", e.g. ",12Constant" for
                                ' submodule 12.
                                If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(J).submodule.SubModuleID & "Constant,") = 0 Then
                                    gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(J).submodule.SubModuleID & "Constant"
                                    frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(J).submodule.SubModuleName
                                    frmMain.lblWaitMessage.Refresh()
                                    datagridhandling.CheckForTriggers(gCascadeFieldTracking(J).submodule, Not (CascadeDefaults), Nothing, Nothing, "ConstantsOnly")
                                End If
                            Else
                                ' Only the first still-waiting entry of the pass is remembered; it
                                ' is where the deadlock check below starts.
                                If gCascadeFieldTracking(J).waitingonfieldlist <> "done" And MaximumWaitingOnForTopLevel = 0 Then 'this means that this is the first occurence of the higest level module that needs cascading
                                    'this would be changed by the end of the cascading processing if anything more could be done using this field
                                    StillProcessing = True
                                    MaximumWaitingOnForTopLevel = J
                                End If
                            End If 'waiting on field list blank
                            J += 1
                        Loop 'j do loop
                        If StillProcessing = True Then 'MaximumWaitingOnForTopLevel<>0
                            ' Deadlock check: if no entry from the first waiting one onward is
                            ' ready, the first field that entry waits on is dropped from it and
                            ' from every later entry. E.g. a waiting list ",A,B" splits to ("",
                            ' "A", "B"), so ",A" is removed and the list becomes ",B". If a later
                            ' entry became ready after the pass went by it, nothing is dropped and
                            ' the next pass takes that entry.
                            For K = MaximumWaitingOnForTopLevel To UBound(gCascadeFieldTracking)
                                If gCascadeFieldTracking(K).waitingonfieldlist = "" Then
                                    Exit For
                                End If
                            Next K
                            If K > UBound(gCascadeFieldTracking) Then 'this could occur when the interim defualt changes were made that should not be used to cascade
                                Dim SplitArray() As String = Split(gCascadeFieldTracking(MaximumWaitingOnForTopLevel).waitingonfieldlist, ",")
                                For K = MaximumWaitingOnForTopLevel To UBound(gCascadeFieldTracking)
                                    gCascadeFieldTracking(K).waitingonfieldlist = Replace(gCascadeFieldTracking(K).waitingonfieldlist, "," & SplitArray(1), "")
                                Next K
                            End If
                        End If
                    Loop
                    ' The submodule's dirty list is cleared once its cascade has finished.
                    gSubModule(FinalRecalcModuleList(I)).DirtyFieldList = "" 'reset
                    Cursor.Current = Cursors.Arrow
                    frmMain.lblWaitMessage.Text = ""
                    frmMain.lblWaitMessage.Refresh()
                    frmMain.ProgressBar1.Visible = False
                Next I
            End If
            ' Runs whether or not the cascade ran. Project Characteristics reloads the EMFAC
            ' tables. DefaultRecalcWasDelayed takes ManualSaveCheckNextOnly, so a skipped cascade
            ' is picked up by the first loop of the next save.
            For I = 1 To UBound(FinalRecalcModuleList)
                Dim SaveTable As String = gSubModule(FinalRecalcModuleList(I)).DataTableName
                If SaveTable = "tblProjectCharacteristics" Then
                    ReloadEMFACEmissionsTables()
                End If

                gSubModule(FinalRecalcModuleList(I)).DefaultRecalcWasDelayed = ManualSaveCheckNextOnly
            Next I

        End If
        ' Reached only on success; the next round of highlighting starts from an empty list.
        gHighlightedFieldList = ","
        SavePage = True
    End Function
    ''' <summary>
    ''' Shows the stored remark of one submodule in its text box, named "txt" plus the table name
    ''' without "tbl", the season word for seasonal submodules and "Remarks". The first returned
    ''' row's Remarks value is used; no rows or a null value give an empty box. The box's Tag then
    ''' gets the submodule's position in gSubModule, found by ID and 0 if absent. This is the same
    ''' index ReloadFormBasedFields stores and CheckForTriggers reads back with Val.
    ''' </summary>
    Friend Sub ReloadRemarkFields(ByVal SubModule As udtSubModuleInfo)
        Dim CountIndex As Long
        Dim I As Long
        Dim RemarkTable As New DataTable
        If SubModule.HasRemarks = True Then
            ' The box must exist, because Text is set below without a Nothing check.
            Dim RemarkControl As Control = frmMain.GetControlByName("txt" & Replace(SubModule.DataTableName, "tbl", "") & IIf(SubModule.RequiresSeason = True, IIf(gSeason = "A", "Annual", IIf(gSeason = "S", "Summer", "Winter")), "") & "Remarks")
            Dim sSQL As String = queries.GetRemarkQueryString(SubModule)
            queries.RunQuery(sSQL, RemarkTable)
            If RemarkTable.Rows.Count > 0 Then
                RemarkControl.Text = RemarkTable.Rows(0)("Remarks") & ""
            Else
                RemarkControl.Text = ""
            End If

            For I = 1 To UBound(gSubModule)
                If gSubModule(I).SubModuleID = SubModule.SubModuleID Then
                    CountIndex = I
                    Exit For
                End If
            Next I
            RemarkControl.Tag = CountIndex
        End If
    End Sub

    ''' <summary>
    ''' Writes a form-based submodule by running each statement from GetFormCellsToTableQueryString,
    ''' used from index 1. Returns True only when the submodule has no LineID, the builder returns
    ''' True and every statement runs. A grid submodule or a failed builder gives False. Any
    ''' exception is shown in a message box and also gives False.
    ''' </summary>
    Friend Function SaveFormBasedFieldsToDatabase(ByVal submodule As udtSubModuleInfo) As Boolean
        Dim sSQLArray() As String
        Try
            Dim J As Long
            If submodule.HasLineID = False Then
                SaveFormBasedFieldsToDatabase = False
                If queries.GetFormCellsToTableQueryString(submodule, sSQLArray) = True Then
                    For J = 1 To UBound(sSQLArray)
                        queries.RunQuery(sSQLArray(J))
                    Next J
                    SaveFormBasedFieldsToDatabase = True
                End If
            End If
        Catch
            MsgBox("Error: " & Err.Description)
        End Try
    End Function

    ''' <summary>
    ''' Validates and writes the grid of a LineID submodule. Grid-wide checks run first: phase names
    ''' and dates, mitigation counts, trip percentages and wastewater shares. Any failure shows a
    ''' message and returns False before anything is written. Then the save statements run and
    ''' records whose LineIDs are no longer kept are deleted. For construction phases, renamed
    ''' phases are carried into every other phase-bound table and orphaned rows are removed before
    ''' phases are renumbered. Returns True when the season's grid is missing or every step
    ''' succeeds; exceptions show a message and give False.
    ''' </summary>
    Friend Function SaveDataEntryGridToDatabase(ByRef SubModule As udtSubModuleInfo) As Boolean
        Dim ColumnCount As Integer
        Dim RowCount As Long
        Dim sSQLArray() As String
        Dim SortString As String
        Dim Phase_Name As Integer
        Dim Phase_Number As Integer
        Dim Phase_StartDate As Integer
        Dim Phase_EndDate As Integer
        Dim Phase_Type As Integer
        Dim KeptLineIDs() As Long
        Dim IsDeleted As Boolean
        Dim J As Long
        Dim H As Long
        Dim I As Long
        Dim K As Integer
        Dim ExistingPhaseNames() As String
        Dim ExistingPhaseNumbers() As String
        Dim DeletedLineIDs() As String
        Dim CheckCount As Long
        Dim sSQL As String
        ' Seasonal submodules keep one grid per season: A is 1, S is 2, anything else is 3. Other
        ' submodules use grid 1.
        Dim DataGridViewIdx As Long = IIf(SubModule.RequiresSeason = True, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1)

        Try
            SaveDataEntryGridToDatabase = False

            If SubModule.DataGrid(DataGridViewIdx) IsNot Nothing Then
                Dim PrevPhaseName As String = ""
                Dim BlankPhaseTypeLine As String = ""
                Dim BlankDatePhaseName As String = ""

                ' Column positions are found by column Tag and stay -1 when a grid has no such
                ' column.
                If SubModule.DataTableName = "tblConstructionPhase" Or SubModule.FiltersByPhase = True Then
                    ColumnCount = 0
                    Phase_Name = -1
                    Phase_Type = -1
                    Phase_Number = -1
                    Phase_StartDate = -1
                    Phase_EndDate = -1

                    For Each col As DataGridViewColumn In SubModule.DataGrid(DataGridViewIdx).Columns
                        If col.Tag = "PhaseName" Then
                            Phase_Name = ColumnCount
                        End If
                        If col.Tag = "PhaseType" Then
                            Phase_Type = ColumnCount
                        End If
                        If col.Tag = "PhaseNumber" Then
                            Phase_Number = ColumnCount
                        End If
                        If col.Tag = "PhaseStartDate" Then
                            Phase_StartDate = ColumnCount
                        End If
                        If col.Tag = "PhaseEndDate" Then
                            Phase_EndDate = ColumnCount
                        End If
                        ColumnCount += 1
                    Next col

                    CheckCount = 0
                    ' Sized to the row count so rows can be stored from index 1 by CheckCount. The
                    ' last slot belongs to the new-entry row when the grid has one.
                    ReDim ExistingPhaseNames(SubModule.DataGrid(DataGridViewIdx).Rows.Count)
                    ReDim ExistingPhaseNumbers(SubModule.DataGrid(DataGridViewIdx).Rows.Count)
                    For Each row As DataGridViewRow In SubModule.DataGrid(DataGridViewIdx).Rows 'insert each row
                        CheckCount += 1
                        ' Every row of a phase-filtered grid is stamped with the phase chosen on
                        ' the page and committed, so its rows are written under that phase.
                        If SubModule.FiltersByPhase = True Then
                            row.Cells(Phase_Name).Value = gPhaseName
                            row.Cells(Phase_Name).DataGridView.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                        End If

                        If SubModule.DataTableName = "tblConstructionPhase" Then
                            ExistingPhaseNames(CheckCount) = row.Cells(Phase_Name).Value & ""
                            ' The phase number is read before the row-order renumbering below
                            ' overwrites it. These old numbers are what the rename step after the
                            ' save compares with OriginalPhaseNumbers.
                            ExistingPhaseNumbers(CheckCount) = Val(row.Cells(Phase_Number).Value & "")
                            ' A name equal to any earlier row's name is a duplicate; a blank name
                            ' on a real row is reported as "Line n" instead. The first problem
                            ' stops the scan. Its message is held until the save statements exist,
                            ' because a problem on the trailing empty row is then excused.
                            For J = 1 To CheckCount - 1
                                If ExistingPhaseNames(CheckCount) = ExistingPhaseNames(J) Then
                                    PrevPhaseName = ExistingPhaseNames(CheckCount)
                                    Exit For
                                End If
                            Next J
                            If ExistingPhaseNames(CheckCount) = "" And Not row.IsNewRow Then
                                PrevPhaseName = "Line " & CheckCount
                            End If
                            If (row.Cells(Phase_Type).Value & "") = "" And Not row.IsNewRow Then
                                BlankPhaseTypeLine = "Line " & CheckCount
                            End If

                            If PrevPhaseName <> "" Or BlankPhaseTypeLine <> "" Then
                                Exit For
                            End If
                            ' Numbers phases 1, 2, 3 and so on in grid order before the statements
                            ' are built, so three rows save as phases 1 to 3 whatever they held
                            ' before.
                            row.Cells(Phase_Number).Value = CheckCount
                            row.Cells(Phase_Number).DataGridView.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                            ' Both dates must be present and must parse as dates. For the trailing
                            ' new row this also stops the scan, but its name is blank, so
                            ' BlankDatePhaseName stays "" and no date error is raised for it.
                            If (row.Cells(Phase_StartDate).Value & "") = "" Or Not IsDate(row.Cells(Phase_StartDate).Value & "") Or (row.Cells(Phase_EndDate).Value & "") = "" Or Not IsDate(row.Cells(Phase_EndDate).Value & "") Then
                                BlankDatePhaseName = ExistingPhaseNames(CheckCount)
                                Exit For
                            End If
                        End If
                    Next row
                End If

                ' Per-table checks; each failure returns False before anything is written.
                Select Case SubModule.DataTableName
                    Case "tblConstEquipMitigation"
                        ColumnCount = 0
                        Dim colMitigated As Integer = -1
                        Dim colTotal As Integer = -1
                        For Each col As DataGridViewColumn In SubModule.DataGrid(DataGridViewIdx).Columns
                            ' The equipment type column is stored in Phase_Name only so the
                            ' message can name the row.
                            If col.Tag = "NumberOfEquipmentMitigated" Then
                                colMitigated = ColumnCount
                            End If
                            If col.Tag = "TotalNumberOfEquipmentMitigated" Then
                                colTotal = ColumnCount
                            End If
                            If col.Tag = "ConstMitigationEquipmentType" Then
                                Phase_Name = ColumnCount
                            End If
                            ColumnCount += 1
                        Next col
                        For Each row As DataGridViewRow In SubModule.DataGrid(DataGridViewIdx).Rows
                            ' Val reads blank as 0, so the mitigated count must lie between 0 and
                            ' the total: 3 of 5 passes, while 6 of 5 or -1 fails.
                            If Val(row.Cells(colMitigated).Value & "") < 0 Or Val(row.Cells(colMitigated).Value & "") > Val(row.Cells(colTotal).Value & "") Then
                                MsgBox("Invalid Mitigated Count for " & row.Cells(Phase_Name).Value)
                                Exit Function
                            End If
                        Next row
                    Case "tblVehicleTrips"
                        ColumnCount = 0
                        Dim colHW_TTP As Integer = -1
                        Dim colHS_TTP As Integer = -1
                        Dim colHO_TTP As Integer = -1
                        Dim colCC_TTP As Integer = -1
                        Dim colCW_TTP As Integer = -1
                        Dim colCNW_TTP As Integer = -1
                        Dim colPR_TP As Integer = -1
                        Dim colDV_TP As Integer = -1
                        Dim colPB_TP As Integer = -1

                        For Each col As DataGridViewColumn In SubModule.DataGrid(DataGridViewIdx).Columns
                            If col.Tag = "HW_TTP" Then
                                colHW_TTP = ColumnCount
                            End If
                            If col.Tag = "HS_TTP" Then
                                colHS_TTP = ColumnCount
                            End If
                            If col.Tag = "HO_TTP" Then
                                colHO_TTP = ColumnCount
                            End If
                            If col.Tag = "CC_TTP" Then
                                colCC_TTP = ColumnCount
                            End If
                            If col.Tag = "CW_TTP" Then
                                colCW_TTP = ColumnCount
                            End If
                            If col.Tag = "CNW_TTP" Then
                                colCNW_TTP = ColumnCount
                            End If
                            If col.Tag = "PR_TP" Then
                                colPR_TP = ColumnCount
                            End If
                            If col.Tag = "DV_TP" Then
                                colDV_TP = ColumnCount
                            End If
                            If col.Tag = "PB_TP" Then
                                colPB_TP = ColumnCount
                            End If
                            ColumnCount += 1
                        Next col

                        For Each row As DataGridViewRow In SubModule.DataGrid(DataGridViewIdx).Rows
                            ' Each of the three percentage groups must have no negative value and
                            ' must add to exactly 100, unless the group adds to 0 (And binds
                            ' before Or). E.g. 50/30/20 passes, 0/0/0 passes and 50/30/10 fails.
                            ' Groups are tested in order and only the first failing one is
                            ' reported.
                            If Val(row.Cells(colHW_TTP).Value & "") < 0 Or Val(row.Cells(colHS_TTP).Value & "") < 0 Or Val(row.Cells(colHO_TTP).Value & "") < 0 Or Val(row.Cells(colHW_TTP).Value & "") + Val(row.Cells(colHS_TTP).Value & "") + Val(row.Cells(colHO_TTP).Value & "") <> 100 And Val(row.Cells(colHW_TTP).Value & "") + Val(row.Cells(colHS_TTP).Value & "") + Val(row.Cells(colHO_TTP).Value & "") > 0 Then
                                MsgBox("Invalid % trips for residential landuse type")
                                Exit Function
                            ElseIf Val(row.Cells(colCC_TTP).Value & "") < 0 Or Val(row.Cells(colCW_TTP).Value & "") < 0 Or Val(row.Cells(colCNW_TTP).Value & "") < 0 Or Val(row.Cells(colCC_TTP).Value & "") + Val(row.Cells(colCW_TTP).Value & "") + Val(row.Cells(colCNW_TTP).Value & "") <> 100 And Val(row.Cells(colCC_TTP).Value & "") + Val(row.Cells(colCW_TTP).Value & "") + Val(row.Cells(colCNW_TTP).Value & "") > 0 Then
                                MsgBox("Invalid % trips for non-residential landuse type")
                                Exit Function
                            ElseIf Val(row.Cells(colPR_TP).Value & "") < 0 Or Val(row.Cells(colDV_TP).Value & "") < 0 Or Val(row.Cells(colPB_TP).Value & "") < 0 Or Val(row.Cells(colPR_TP).Value & "") + Val(row.Cells(colDV_TP).Value & "") + Val(row.Cells(colPB_TP).Value & "") <> 100 And Val(row.Cells(colPR_TP).Value & "") + Val(row.Cells(colDV_TP).Value & "") + Val(row.Cells(colPB_TP).Value & "") > 0 Then
                                MsgBox("Invalid % trip purpose")
                                Exit Function
                            End If
                        Next row

                    Case "tblWater"
                        ColumnCount = 0
                        Dim colSeptic As Integer = -1
                        Dim colAerobic As Integer = -1
                        Dim colLagoons As Integer = -1
                        Dim colDigestGas As Integer = -1
                        Dim colDigestCogen As Integer = -1

                        For Each col As DataGridViewColumn In SubModule.DataGrid(DataGridViewIdx).Columns
                            If col.Tag = "SepticTankPercent" Then
                                colSeptic = ColumnCount
                            End If
                            If col.Tag = "AerobicPercent" Then
                                colAerobic = ColumnCount
                            End If
                            If col.Tag = "AnaerobicandFacultativeLagoonsPercent" Then
                                colLagoons = ColumnCount
                            End If
                            If col.Tag = "AnaDigestCombDigestGasPercent" Then
                                colDigestGas = ColumnCount
                            End If
                            If col.Tag = "AnaDigestCogenCombDigestGasPercent" Then
                                colDigestCogen = ColumnCount
                            End If
                            ColumnCount += 1
                        Next col

                        Dim tempdecimal1 As Decimal
                        Dim tempdecimal2 As Decimal
                        Dim tempdecimal3 As Decimal
                        Dim tempdecimal4 As Decimal
                        Dim tempdecimal5 As Decimal
                        Dim intSum1 As Decimal
                        Dim intSum2 As Decimal

                        For Each row As DataGridViewRow In SubModule.DataGrid(DataGridViewIdx).Rows
                            If row.IsNewRow Then Continue For 'the empty row for adding one is no treatment row

                            ' All five shares must be non-null, otherwise the row is refused.
                            ' Decimal.TryParse leaves 0 for text that does not parse.
                            If Not IsDBNull(row.Cells(colSeptic).Value) And Not IsDBNull(row.Cells(colAerobic).Value) And Not IsDBNull(row.Cells(colLagoons).Value) And Not IsDBNull(row.Cells(colDigestGas).Value) And Not IsDBNull(row.Cells(colDigestCogen).Value) Then

                                Decimal.TryParse(row.Cells(colSeptic).Value, tempdecimal1)
                                Decimal.TryParse(row.Cells(colAerobic).Value, tempdecimal2)
                                Decimal.TryParse(row.Cells(colLagoons).Value, tempdecimal3)
                                Decimal.TryParse(row.Cells(colDigestGas).Value, tempdecimal4)
                                Decimal.TryParse(row.Cells(colDigestCogen).Value, tempdecimal5)

                                ' Septic, aerobic and lagoon shares must be non-negative and sum
                                ' to exactly 100. If aerobic plus lagoons is 0, both digester
                                ' shares must total 0; otherwise they must be non-negative and
                                ' total 100. E.g. 100/0/0 with 0/0 passes, 60/40/0 with 30/70
                                ' passes, and 60/40/0 with 30/60 fails the digester total.
                                intSum1 = tempdecimal1 + tempdecimal2 + tempdecimal3

                                If tempdecimal1 < 0 Or tempdecimal2 < 0 Or tempdecimal3 < 0 Then
                                    MsgBox("The Septic Tank (%), Aerobic (%), and Facultative Lagoons (%) cannot be negative.")
                                    Exit Function
                                ElseIf intSum1 <> 100 Then
                                    MsgBox("The sum of Septic Tank (%), Aerobic (%), and Facultative Lagoons (%) must equal 100%.")
                                    Exit Function
                                ElseIf intSum1 = 100 Then
                                    intSum2 = tempdecimal2 + tempdecimal3
                                    If intSum2 = 0 And tempdecimal4 + tempdecimal5 <> 0 Then
                                        MsgBox("Anaerobic Digester is not needed to digest solid when there is no Aerobic or Facultative Lagoons treatment.  Please turn off the anaerobic digesters by change the (%) to 0.")
                                        Exit Function
                                    ElseIf intSum2 > 0 And (tempdecimal4 < 0 Or tempdecimal5 < 0) Then
                                        MsgBox("The Anaerobic Digester with Combustion of Digester Gas (%) and Anaerobic Digestion with Cogeneration from Combustion of Digester Gas (%) must be positive.")
                                        Exit Function
                                    ElseIf intSum2 > 0 And tempdecimal4 + tempdecimal5 <> 100 Then
                                        MsgBox("The total of Anaerobic Digester with Combustion of Digester Gas (%) and Anaerobic Digestion with Cogeneration from Combustion of Digester Gas (%) must be 100%.")
                                        Exit Function
                                    End If
                                End If
                            Else
                                MsgBox("Wastewater treatment types can not be blank")
                                Exit Function
                            End If
                        Next row
                End Select


                ' The builder fills the save statements in sSQLArray, indexed by grid row below,
                ' and the LineIDs it keeps in KeptLineIDs. When it returns False, the function
                ' returns False with no message from here.
                If queries.GetGridReadToTableQueryStrings(SubModule, sSQLArray, KeptLineIDs) = True Then
                    ' A count of 1 is taken to be the empty new-entry row alone, that is, no
                    ' phases.
                    If SubModule.DataGrid(DataGridViewIdx).Rows.Count = 1 And SubModule.DataTableName = "tblConstructionPhase" Then
                        MsgBox("CalEEMod requires you to have at least one construction phase. It can have a phase length of 0 days.", MsgBoxStyle.Critical)
                        Exit Function
                    End If

                    If PrevPhaseName <> "" And Not (PrevPhaseName = "Line " & SubModule.DataGrid(DataGridViewIdx).Rows.Count And sSQLArray(SubModule.DataGrid(DataGridViewIdx).Rows.Count) = "") Then
                        MsgBox("Duplicate or Blank Phase Names are not allowed (" & PrevPhaseName & ").")
                        Exit Function
                    End If
                    If BlankPhaseTypeLine <> "" And Not (BlankPhaseTypeLine = "Line " & SubModule.DataGrid(DataGridViewIdx).Rows.Count And sSQLArray(SubModule.DataGrid(DataGridViewIdx).Rows.Count) = "") Then
                        MsgBox("Blank Phase Types are not allowed (" & BlankPhaseTypeLine & ").")
                        Exit Function
                    End If
                    If BlankDatePhaseName <> "" Then
                        MsgBox("Blank Dates are not allowed (" & BlankDatePhaseName & ") since Emissions are totalled by year.")
                        Exit Function
                    End If
                    For I = 1 To UBound(sSQLArray)
                        queries.RunQuery(sSQLArray(I))
                    Next I

                    RowCount = 0
                    J = 1

                    ' Finds deleted records by walking OriginalLineIDs against KeptLineIDs, both
                    ' in the same order. On a match both indexes advance together while the values
                    ' keep matching, so a run of kept rows is skipped at once. An original with no
                    ' match is deleted. E.g. with originals (1,2,3,4) and kept (1,2,4), 1 and 2
                    ' match as a run, 3 has no match and is deleted, and 4 matches.
                    ReDim DeletedLineIDs(UBound(SubModule.OriginalLineIDs))
                    Do While J <= UBound(SubModule.OriginalLineIDs) 'for each original record check whether there is a KeptLineIDs record
                        IsDeleted = True
                        For K = 1 To UBound(KeptLineIDs)
                            If KeptLineIDs(K) = SubModule.OriginalLineIDs(J) Then
                                IsDeleted = False
                                Do While J <= UBound(SubModule.OriginalLineIDs) And K <= UBound(KeptLineIDs)
                                    If KeptLineIDs(K) <> SubModule.OriginalLineIDs(J) Then
                                        Exit Do
                                    End If
                                    K = K + 1
                                    J = J + 1
                                Loop
                                Exit For
                            End If
                        Next K
                        If IsDeleted = True Then 'add to the delete list
                            RowCount += 1
                            DeletedLineIDs(RowCount) = SubModule.OriginalLineIDs(J)
                            J += 1
                        End If
                    Loop
                    ' Slot 0 stays empty, so Join gives a leading comma that Mid drops: (_,3,7)
                    ' becomes ",3,7" and then "3,7". With no deletions the string is empty.
                    ReDim Preserve DeletedLineIDs(RowCount)
                    SortString = Mid(Join(DeletedLineIDs, ","), 2)
                    queries.GetDeleteLinesQueryStrings(SubModule, SortString, sSQLArray)
                    For I = 1 To UBound(sSQLArray)
                        queries.RunQuery(sSQLArray(I))
                    Next I

                    ' Renames: a row whose old phase number matches an original number but whose
                    ' name differs has its new name written into every other phase-bound table.
                    ' Rows with no old number are skipped, since new rows give "0". Quotes are
                    ' doubled for the SQL literal.
                    If SubModule.DataTableName = "tblConstructionPhase" Then

                        For J = 1 To UBound(ExistingPhaseNumbers)
                            If ExistingPhaseNumbers(J) <> 0 Then
                                For K = 1 To UBound(SubModule.OriginalPhaseNumbers)
                                    If ExistingPhaseNumbers(J) = SubModule.OriginalPhaseNumbers(K) Then
                                        If ExistingPhaseNames(J) <> SubModule.OriginalPhaseNames(K) Then
                                            For H = 1 To UBound(gSubModule)
                                                If gSubModule(H).RequiresPhase = True And gSubModule(H).DataTableName <> SubModule.DataTableName Then

                                                    sSQL = "update " & gSubModule(H).DataTableName & " set PhaseName='" & Replace(ExistingPhaseNames(J), "'", "''") & "' where PhaseName='" & Replace(SubModule.OriginalPhaseNames(K), "'", "''") & "'"
                                                    queries.RunQuery(sSQL)
                                                End If
                                            Next H

                                        End If
                                    End If
                                Next K
                            End If
                        Next J
                        ' Surviving names start with '' so rows whose PhaseName is null or blank
                        ' (coalesced to '') are kept and the IN list is never empty, e.g.
                        ' "'','Demolition','Grading'". This delete runs after the renames above;
                        ' in the other order, rows of renamed phases would be removed.
                        SortString = "''"
                        For J = 1 To UBound(ExistingPhaseNames)
                            If ExistingPhaseNames(J) <> "" Then
                                SortString = SortString & ",'" & Replace(ExistingPhaseNames(J), "'", "''") & "'" 'changed names need to be updated elsewhere
                            End If
                        Next J
                        For H = 1 To UBound(gSubModule)
                            If gSubModule(H).RequiresPhase = True And gSubModule(H).DataTableName <> SubModule.DataTableName Then

                                sSQL = "delete from " & gSubModule(H).DataTableName & " where coalesce(PhaseName,'') not in(" & SortString & ")"
                                queries.RunQuery(sSQL) 'this is preventing orphan named phases

                            End If
                        Next H

                        ' Once names are settled, phase numbers and dates are reassigned, years
                        ' are broken out and the phase combos are rebound.
                        queries.AssignPhaseNumbers()
                        queries.AssignPhaseDates(True)
                        calcs.BreakOutPhaseYears()

                        For I = 1 To UBound(gSubModule)
                            If gSubModule(I).RequiresPhase = True And gSubModule(I).HasChemicalCalculations = True Then
                            End If
                        Next I
                        ReloadPhaseCombos() 'sets combobox choices and tag to reload data once
                    Else
                        If SubModule.HasChemicalCalculations = True Then
                        End If
                    End If

                    SaveDataEntryGridToDatabase = True
                End If
            Else
                SaveDataEntryGridToDatabase = True
            End If
        Catch
            MsgBox("Error: " & Err.Description)
        End Try
    End Function
    ''' <summary>
    ''' Writes one submodule's remarks. A submodule without remarks returns True with nothing
    ''' written; otherwise the result is True only when the builder returns True and the statement
    ''' runs. Exceptions show a message and give False.
    ''' </summary>
    Friend Function SaveRemarksToDatabase(ByVal SubModule As udtSubModuleInfo) As Boolean
        Dim sSQL As String
        SaveRemarksToDatabase = False
        Try
            If SubModule.HasRemarks = True Then
                If queries.GetRemarksToTableQueryString(SubModule, sSQL) = True Then
                    queries.RunQuery(sSQL)
                    SaveRemarksToDatabase = True
                End If
            Else
                SaveRemarksToDatabase = True
            End If
        Catch
            MsgBox("Error: " & Err.Description)
        End Try
    End Function

    ''' <summary>
    ''' Appends each row's TextField value as a plain item after any existing items, so the list
    ''' holds display strings and the combo is unbound. Existing items are not cleared here.
    ''' </summary>
    Sub FillComboManually(ByRef cbx As Windows.Forms.ComboBox, ByVal dt As DataTable, ByVal TextField As String, ByVal ValueField As String) 'Fill the passed combobox with the passed datatable's data
        For Each row In dt.Rows
            cbx.Items.Add(row(TextField))
        Next
    End Sub
    Sub FillComboManually(ByRef cbx As DataGridViewComboBoxCell, ByVal dt As DataTable, ByVal TextField As String, ByVal ValueField As String) 'Fill the passed combobox with the passed datatable's data
        For Each row In dt.Rows
            cbx.Items.Add(row(TextField))
        Next
    End Sub
    ''' <summary>
    ''' Adds newvalue at the top of the list when no item equals it. The loop counter ends at
    ''' Count+1 when nothing matched: items ("A","B") with "C" end at 3 &gt; 2, giving
    ''' ("C","A","B"). An empty string is added the same way.
    ''' </summary>
    Sub ExpandComboToIncludeValue(ByRef cbx As Windows.Forms.ComboBox, ByVal newvalue As String)
        Dim NewIndex As Long
        For NewIndex = 1 To cbx.Items.Count
            If cbx.Items(NewIndex - 1) = newvalue Then
                Exit For
            End If
        Next NewIndex
        If NewIndex > cbx.Items.Count Then
            cbx.Items.Insert(0, newvalue)
        End If
    End Sub
    ''' <summary>
    ''' Same search and insert as the ComboBox overload, applied to a grid combo cell's Items.
    ''' </summary>
    Sub ExpandComboToIncludeValue(ByRef cbx As Windows.Forms.DataGridViewComboBoxCell, ByVal newvalue As String)
        Dim NewIndex As Long
        For NewIndex = 1 To cbx.Items.Count
            If cbx.Items(NewIndex - 1) = newvalue Then
                Exit For
            End If
        Next NewIndex
        If NewIndex > cbx.Items.Count Then
            cbx.Items.Insert(0, newvalue)
        End If
    End Sub
    ''' <summary>
    ''' Expects items that can be indexed by "ValueField", as the rows of a bound DataTable can;
    ''' each item's value is compared as text.
    ''' </summary>
    Function ComboContains(ByVal cbx As Windows.Forms.ComboBox, ByVal searchstring As String) As Boolean
        Dim I As Integer
        ComboContains = False
        For I = 1 To cbx.Items.Count
            If cbx.Items(I - 1)("ValueField").ToString = searchstring Then
                ComboContains = True
                Exit For
            End If
        Next I
    End Function
    ''' <summary>
    ''' Reads the cell's DataSource rows directly, so the cell must be bound to a DataTable with a
    ''' ValueField column.
    ''' </summary>
    Function ComboContains(ByVal cbx As Windows.Forms.DataGridViewComboBoxCell, ByVal searchstring As String) As Boolean
        Dim I As Object
        ComboContains = False
        For I = 1 To cbx.DataSource.rows.Count
            If cbx.DataSource.rows(I - 1)("ValueField").ToString = searchstring Then
                ComboContains = True
                Exit For
            End If
        Next I
    End Function
    ''' <summary>
    ''' For each phase-filtered submodule, binds its phase combo ("cbxPhaseName" plus the table name
    ''' without "tbl") to the phases of tblConstructionPhase in number order, with PhaseNumber as
    ''' value and PhaseName as text. The combo then selects the current gPhaseName's number when
    ''' listed, otherwise the first phase, otherwise nothing. Field change handling is switched off
    ''' during the rebind so the selection changes made here start no cascade.
    ''' </summary>
    Friend Sub ReloadPhaseCombos() 'loads the combobox choices in one place and kick off any field reloading only once (not once per datagrid)

        Dim PhaseNumber As Long
        Dim SelectedString As String
        Dim mycb As ComboBox
        Dim TempDt As New DataSet
        Dim SQLString As String
        PhaseNumber = queries.GetPhaseNumberFromPhaseName(gPhaseName)


        For I = 1 To UBound(gSubModule)
            If gSubModule(I).FiltersByPhase = True Then
                SQLString = "select PhaseNumber as ValueField,PhaseName as TextField from tblConstructionPhase order by PhaseNumber"
                ' Each combo gets its own table, "PhaseDD" plus the submodule index, since a
                ' DataSet cannot hold two tables with the same name.
                queries.RunQuery(SQLString, TempDt.Tables.Add("PhaseDD" & I))
                mycb = frmMain.GetControlByName("cbxPhaseName" & Replace(gSubModule(I).DataTableName, "tbl", "")) 'phase combo on construction page

                gDisableFieldChanges = True
                mycb.ValueMember = "ValueField"
                mycb.DisplayMember = "TextField"
                mycb.DataSource = TempDt.Tables("PhaseDD" & I)
                SelectedString = mycb.SelectedValue & ""


                If PhaseNumber & "" <> "" Then
                    If ComboContains(mycb, PhaseNumber & "") = True Then
                        mycb.SelectedValue = PhaseNumber & ""
                    ElseIf mycb.Items.Count > 0 Then
                        ' Bound items are data rows, so the first one's ValueField is read by
                        ' name.
                        mycb.SelectedValue = mycb.Items(0)("ValueField")
                    Else
                        mycb.SelectedValue = DBNull.Value
                    End If
                ElseIf mycb.Items.Count > 0 Then
                    mycb.SelectedValue = mycb.Items(0)("ValueField")
                Else
                    mycb.SelectedValue = DBNull.Value
                End If
                gDisableFieldChanges = False

                If mycb.SelectedValue & "" <> SelectedString Then
                End If
            End If
        Next I
    End Sub

    ''' <summary>
    ''' Fills the season combo from lkpSeason, ordered by name, and adds a row "M" labelled
    ''' Mitigation Report after the query, so it appears last. The combo selects "M" when
    ''' gReportType is "M", otherwise the current gSeason.
    ''' </summary>
    Friend Sub LoadSeasonChoices()
        Dim mytable As New DataTable
        Dim SQLString As String
        SQLString = "select Season as ValueField,SeasonName as TextField from lkpSeason order by seasonname"
        queries.RunQuery(SQLString, mytable)
        Dim newrow As DataRow = mytable.NewRow
        newrow("ValueField") = "M"
        newrow("TextField") = "Mitigation Report"
        mytable.Rows.Add(newrow)
        Dim mycb As ComboBox = frmMain.GetControlByName("cbxSeason")
        mycb.ValueMember = "ValueField"
        mycb.DisplayMember = "TextField"
        mycb.DataSource = mytable
        mycb.SelectedValue = If(gReportType = "M", gReportType, gSeason)
    End Sub

    ''' <summary>
    ''' Reads the EMFAC_ID of the first tblProjectCharacteristics row into gEMFACID; with no rows,
    ''' gEMFACID keeps its value. Only when the ID differs from before does it set
    ''' gEMFACIDHasChanged and refill lkpEMFAC and lkpConstEMFAC with the rows of their Full tables
    ''' for that ID. It deletes first so no rows for another ID remain. Nothing here clears the
    ''' flag; SavePage does.
    ''' </summary>
    Friend Sub ReloadEMFACEmissionsTables()
        Dim mycheckid As String
        Dim sSQL As String
        Dim testtable As New DataTable
        mycheckid = gEMFACID
        sSQL = "select EMFAC_ID from tblProjectCharacteristics"
        queries.RunQuery(sSQL, testtable)
        If testtable.Rows.Count > 0 Then
            gEMFACID = testtable.Rows(0)("EMFAC_ID") & ""
        End If

        If gEMFACID <> mycheckid Then
            gEMFACIDHasChanged = True
            sSQL = "delete from lkpEMFAC"
            queries.RunQuery(sSQL)

            sSQL = "delete from lkpConstEMFAC"
            queries.RunQuery(sSQL)

            sSQL = "insert into lkpEMFAC select * from lkpEMFACFull where EMFAC_ID='" & Replace(gEMFACID, "'", "''") & "'"
            queries.RunQuery(sSQL)

            sSQL = "insert into lkpConstEMFAC select * from lkpConstEMFACFull where EMFAC_ID='" & Replace(gEMFACID, "'", "''") & "'"
            queries.RunQuery(sSQL)

        End If
    End Sub
    ''' <summary>
    ''' Recomputes all defaults for the project. sysSuccessfullyCreated is set to 2 when importing
    ''' and 1 otherwise at the start, and to 3 only at the end, so a run that stops midway leaves 1
    ''' or 2 behind. Missing pollutants and an empty phase list are filled first. Then a top-level
    ''' cascade with no trigger field runs, the dependency list is worked off with the same passes
    ''' as in SavePage, and phase dates are assigned last.
    ''' </summary>
    Friend Sub RecalcAllDefaults(ByVal cascadeDefaults As Boolean)
        Dim mytable As New DataTable
        Dim SubModule As udtSubModuleInfo
        Dim CascadeSubModule As udtSubModuleInfo
        queries.RunQuery("update sysSuccessfullyCreated set success=" & IIf(gImportingDataFromFile = True, 2, 1))

        ' The left join keeps lookup pollutants that have no tblPollutants row; any such row
        ' causes the pollutant table to be refilled.
        Dim sSQL As String = "select * from lkpPollutants left join tblPollutants on tblPollutants.PollutantName=lkpPollutants.shortname where tblPollutants.PollutantName is null"
        queries.RunQuery(sSQL, mytable)
        If mytable.Rows.Count <> 0 Then
            queries.FillPollutantTable()
        End If

        sSQL = "select * from tblConstructionPhase"
        queries.RunQuery(sSQL, mytable)
        If mytable.Rows.Count = 0 Then
            queries.FillDefaultPhaseSequence()
        End If

        gCascadeListProcessed = "" 'start fresh
        gCascadeListProcessedGroupings = "" 'start fresh
        gCascadeTopLevel = True

        ReDim gCascadeFieldTracking(0)
        ' SubModule is never assigned, so the default structure is passed with an empty trigger
        ' field. An empty trigger name always passes the dependents test in CheckForTriggers.
        CheckForTriggers(SubModule, Not (cascadeDefaults), Nothing, Nothing, "")
        Dim StillProcessing As Boolean = True

        Dim J As Long
        Dim K As Long
        Dim MaximumWaitingOnForTopLevel As Long
        frmMain.ProgressBar1.Visible = True
        frmMain.ProgressBar1.Value = 0
        frmMain.ProgressBar1.Maximum = 0
        frmMain.lblWaitMessage.Text = ""
        frmMain.lblWaitMessage.Refresh()
        frmMain.Refresh()
        Cursor.Current = Cursors.WaitCursor
        ' Same pass structure as in SavePage: ready entries are processed once and marked "done",
        ' the first waiting entry starts the deadlock check, and passes repeat until none is
        ' waiting.
        Do While StillProcessing = True
            StillProcessing = False
            J = 1
            MaximumWaitingOnForTopLevel = 0
            frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + UBound(gCascadeFieldTracking)
            Do While J <= UBound(gCascadeFieldTracking)
                If frmMain.ProgressBar1.Value + 1 > frmMain.ProgressBar1.Maximum Then
                    frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + UBound(gCascadeFieldTracking)
                End If
                frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
                frmMain.lblWaitMessage.Text = ""
                frmMain.lblWaitMessage.Refresh()
                If gCascadeFieldTracking(J).waitingonfieldlist = "" Then 'field is ready to be processed
                    queries.PutFieldInCascadeList(gCascadeFieldTracking(J).fieldname, CascadeSubModule, Nothing, Nothing)
                    gCascadeFieldTracking(J).waitingonfieldlist = "done"
                    If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(J).fieldname & ",") = 0 Then
                        gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(J).fieldname
                        frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(J).fieldname & " and related"
                        frmMain.lblWaitMessage.Refresh()
                        CheckForTriggers(CascadeSubModule, Not (cascadeDefaults), Nothing, Nothing, Replace(Replace(gCascadeFieldTracking(J).fieldname, "[", ""), "]", ""))
                    End If
                    If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(J).submodule.SubModuleID & "Constant,") = 0 Then
                        gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(J).submodule.SubModuleID & "Constant"
                        frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(J).submodule.SubModuleName
                        frmMain.lblWaitMessage.Refresh()
                        datagridhandling.CheckForTriggers(gCascadeFieldTracking(J).submodule, Not (cascadeDefaults), Nothing, Nothing, "ConstantsOnly")
                    End If
                Else
                    If gCascadeFieldTracking(J).waitingonfieldlist <> "done" And MaximumWaitingOnForTopLevel = 0 Then 'this means that this is the first occurence of the higest level module that needs cascading
                        'this would be changed by the end of the cascading processing if anything more could be done using this field
                        StillProcessing = True
                        MaximumWaitingOnForTopLevel = J
                    End If
                End If 'waiting on field list blank
                J += 1
            Loop 'j do loop
            If StillProcessing = True Then 'MaximumWaitingOnForTopLevel<>0
                For K = MaximumWaitingOnForTopLevel To UBound(gCascadeFieldTracking)
                    If gCascadeFieldTracking(K).waitingonfieldlist = "" Then
                        Exit For
                    End If
                Next K
                ' When no entry from the first waiting one onward is ready, the first field it
                ' waits on is removed from it and from all later entries so the passes can
                ' continue.
                If K > UBound(gCascadeFieldTracking) Then 'this could occur when the interim defualt changes were made that should not be used to cascade
                    Dim SplitArray() As String = Split(gCascadeFieldTracking(MaximumWaitingOnForTopLevel).waitingonfieldlist, ",")
                    For K = MaximumWaitingOnForTopLevel To UBound(gCascadeFieldTracking)
                        gCascadeFieldTracking(K).waitingonfieldlist = Replace(gCascadeFieldTracking(K).waitingonfieldlist, "," & SplitArray(1), "")
                    Next K
                End If
            End If
        Loop

        ' Phase dates are assigned after every default has cascaded, with cascadeDefaults passed
        ' through.
        queries.AssignPhaseDates(cascadeDefaults)

        queries.RunQuery("update sysSuccessfullyCreated set success=3")
        Cursor.Current = Cursors.Arrow
        frmMain.lblWaitMessage.Text = ""
        frmMain.lblWaitMessage.Refresh()
        frmMain.ProgressBar1.Visible = False
    End Sub
    ''' <summary>
    ''' Applies the effects of a change to one field. The trigger is the cascading field name when
    ''' given, else the changed cell's column Tag, else the control name without its three-letter
    ''' prefix. On screen, each affected field has its list and default recomputed through
    ''' PutValueInCell, and fields that received a default cascade in turn. Off screen, affected
    ''' rows are batched by DefaultValueGrouping and each batch's lookups run once. Only the
    ''' outermost call, marked by gCascadeTopLevel, sets the forcing globals, shows progress and may
    ''' renumber phases at the end.
    ''' </summary>
    Friend Sub CheckForTriggers(ByVal subModule As udtSubModuleInfo, ByVal onScreenOnly As Boolean, Optional ByVal dataGridViewCell As DataGridViewCell = Nothing, Optional ByVal control As Control = Nothing, Optional ByVal cascadingFieldName As String = "")

        Dim ColIndex As Integer
        Dim OwningGridView As DataGridView = Nothing
        Dim DataGridRow As DataGridViewRow
        Dim DefaultValueLookupStrings() As udtDefaultValueLookupStrings
        Dim SubModuleIndex As Long
        Dim MyRow As DataRow
        Dim LookupValuesForChangedRows() As String
        Dim TextField As String
        Dim ValueField As String
        Dim triggerFieldName As String
        Dim sSQL As String
        Dim TempDt As New DataTable
        Dim tblLookupsWithNamesToFill As New DataTable
        Dim tblDefaultPossibilities As New DataTable
        Dim NothingPerformedAtThisGroupingYet As Boolean
        Dim J As Long
        Dim CascadeSubModule As udtSubModuleInfo

        If dataGridViewCell IsNot Nothing Then
            ColIndex = dataGridViewCell.ColumnIndex
            OwningGridView = dataGridViewCell.DataGridView
        End If

        ' The flag is read and then cleared, so nested calls skip the setup and the final phase
        ' work. Nested calls come through the recursion here or in PutValueInCell. Callers set the
        ' flag True right before an outermost call.
        Dim EnteredInFunctionAtTopLevel As Boolean = gCascadeTopLevel
        gCascadeTopLevel = False 'by default everything else is in other calls to CheckForTriggers()


        If EnteredInFunctionAtTopLevel = True Then
            frmMain.Refresh()
            frmMain.ProgressBar1.Value = 0
            frmMain.ProgressBar1.Maximum = 0
            frmMain.ProgressBar1.Visible = True


            Cursor.Current = Cursors.WaitCursor
            gForcingAllDefaultsSourceTable = "" 'we start at the appropriate place that has either changed for the given user input field or we force all defaults globally
            gForcingTripCountDefaultsSourceTable = ""
            ' When not importing, on the Project Characteristics and Land Use pages,
            ' gForcingAllDefaultsSourceTable takes the table of the last active submodule when
            ' onScreenOnly, otherwise the table of the active submodule matching this one. On the
            ' equipment, demolition and grading pages, gForcingTripCountDefaultsSourceTable takes
            ' the matching table. Later matches overwrite earlier ones.
            If gImportingDataFromFile = False Then
                Dim activeIndex As Long
                Select Case gSubModule(gMainSubmoduleOnPage).DataTableName
                    Case "tblProjectCharacteristics", "tblLandUse"
                        For activeIndex = 1 To UBound(gActiveSubModules)
                            If onScreenOnly = True Or subModule.DataTableName = gSubModule(gActiveSubModules(activeIndex)).DataTableName Then
                                gForcingAllDefaultsSourceTable = gSubModule(gActiveSubModules(activeIndex)).DataTableName
                            End If
                        Next activeIndex
                    Case "tblOffRoadEquipment", "tblDemolition", "tblGrading"
                        For activeIndex = 1 To UBound(gActiveSubModules)
                            If subModule.DataTableName = gSubModule(gActiveSubModules(activeIndex)).DataTableName Then
                                gForcingTripCountDefaultsSourceTable = gSubModule(gActiveSubModules(activeIndex)).DataTableName
                            End If
                        Next activeIndex
                End Select
                ' True only when the main submodule is tblOffRoadEquipment; importing always sets
                ' it.
                gForcingNoNewEquipmentRecords = (gSubModule(gMainSubmoduleOnPage).DataTableName = "tblOffRoadEquipment")
            Else
                gForcingNoNewEquipmentRecords = True
            End If

        End If

        If dataGridViewCell Is Nothing = False Then
            DataGridRow = dataGridViewCell.OwningRow
            If OwningGridView Is Nothing = False Then
                ' The row Tag is the table name rebuilt from the grid name: "DataGrid" and the
                ' season words are removed and "tbl" is prefixed. A grid named
                ' "LandUseDataGridAnnual" tags its rows "tblLandUse".
                DataGridRow.Tag = "tbl" & Replace(Replace(Replace(Replace(OwningGridView.Name, "DataGrid", ""), "Annual", ""), "Summer", ""), "Winter", "")
                ' The grid's Tag and a control's Tag hold a gSubModule index; a control, read
                ' below, takes precedence over the grid.
                SubModuleIndex = Val(DataGridRow.DataGridView.Tag)
            End If
        Else
            DataGridRow = Nothing
        End If

        If control Is Nothing = False Then
            SubModuleIndex = Val(control.Tag)
        End If

        ' E.g. a control named "txtLotAcreage" gives the trigger "LotAcreage".
        If cascadingFieldName <> "" Then
            triggerFieldName = cascadingFieldName
        Else
            If dataGridViewCell IsNot Nothing Then
                triggerFieldName = DataGridRow.Cells(dataGridViewCell.ColumnIndex).OwningColumn.Tag
            Else
                If control Is Nothing = False Then
                    triggerFieldName = Mid(control.Name, 4)
                Else
                    triggerFieldName = ""
                End If
            End If
        End If

        ' The affected-fields query runs only when the trigger has dependents, is empty (meaning
        ' everything) or is "ConstantsOnly".
        If gFieldsWithDependents.Contains(triggerFieldName) Or triggerFieldName = "" Or triggerFieldName = "ConstantsOnly" Then 'only cascade when there is something to cascade to
            sSQL = queries.GetFieldsAffectedByDropDownQueryString(subModule, triggerFieldName, "", False)
            queries.RunQuery(sSQL, TempDt)
        Else
            sSQL = ""
            queries.RunQuery(sSQL, TempDt)
        End If

        frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + TempDt.Rows.Count
        ' "xxx" is a grouping no row has, so the first off-screen row closes an empty batch: the
        ' check below loops over nothing and no lookup runs.
        Dim LastDropDownGroupingWhenChanged As String = "xxx"
        Dim HighestLookupValuesUpperBound As Long = 0
        ' Batch of affected-field rows sharing one grouping, used from index 1.
        Dim DefaultValueSourceCells(HighestLookupValuesUpperBound) As DataRow
        For Each MyRow In TempDt.Rows
            ' Fetched again for each row because PutValueInCell can replace cells of this row,
            ' after which the earlier cell reference no longer belongs to the row.
            If DataGridRow IsNot Nothing Then dataGridViewCell = DataGridRow.Cells(ColIndex)
            Dim LookupValues() As String
            ' Lookup values cover all fields when the trigger is empty or the run is off screen.
            queries.GetLookupValuesForDefaultOrDropDown(MyRow, dataGridViewCell, DataGridRow, (triggerFieldName = "") Or Not (onScreenOnly), LookupValues)
            If triggerFieldName <> "" And onScreenOnly = True Then 'get all the field's dropdowns and defaults
                sSQL = queries.GetOnScreenDropDownsAndDefaultsQueryString(MyRow("dropdowntypename"))
                queries.RunQuery(sSQL, tblLookupsWithNamesToFill)
                For Each lookupcolumn In tblLookupsWithNamesToFill.Rows
                    Dim DropDownValue As String = Nothing
                    Dim ForceValue As Boolean = False
                    Dim NewComboBox As Control = Nothing
                    Dim NewDataCell As DataGridViewCell = Nothing
                    If lookupcolumn("DropDownTypeName") & "" <> "" Or lookupcolumn("DefaultMethodName") & "" <> "" Then
                        Dim CanUpdate As Boolean = True
                        Dim RecalcOnScreen As String = ""
                        ' On Land Use pages, a grid row's dependent field is left alone while any
                        ' input it is computed from is blank or "0". E.g. a default for LotAcreage
                        ' needs LandUseType, LandUseSubType, LandUseSizeMetric and
                        ' LandUseUnitAmount. If LandUseUnitAmount is "0", CanUpdate becomes False
                        ' and the field is skipped.
                        If (gSubModule(gMainSubmoduleOnPage).DataTableName = "tblLandUse" Or gSubModule(gMainSubmoduleOnPage).DataTableName = "tblLandUseChange") And dataGridViewCell IsNot Nothing Then
                            Select Case lookupcolumn("DataFieldName")
                                Case "LotAcreage", "LandUseSquareFeet", "Population", "Employment"
                                    RecalcOnScreen = ",LandUseType,LandUseSubType,LandUseSizeMetric,LandUseUnitAmount,"
                                Case "WorkerTripFactor"
                                    RecalcOnScreen = ",LandUseType,LandUseSubType,LandUseSquareFeet,LandUseUnitAmount,"
                                Case "LandUseSizeMetric"
                                    RecalcOnScreen = ",LandUseType,LandUseSubType,"
                                Case "CO2peracre"
                                    RecalcOnScreen = ",VegetationLandUseType,VegetationLandUseSubType,"
                            End Select
                            For ff = 1 To DataGridRow.Cells.Count
                                If InStr(1, RecalcOnScreen, "," & DataGridRow.Cells(ff - 1).OwningColumn.Tag & ",") <> 0 Then
                                    If DataGridRow.Cells(ff - 1).Value & "" = "" Or DataGridRow.Cells(ff - 1).Value & "" = "0" Then
                                        CanUpdate = False
                                        Exit For
                                    End If
                                End If
                            Next ff
                        End If

                        If CanUpdate = True Then
                            ' Exactly one candidate gives that value as the default. None gives
                            ' "", so the field is cleared, except for DefaultOffRoadEquipmentType.
                            ' Several candidates, or an exception, leave DropDownValue as Nothing,
                            ' so the field keeps its value. The default is forced when the field's
                            ' ForceDefaultValue is set or a forcing table was chosen at top level.
                            If lookupcolumn("DefaultMethodName") & "" <> "" Then
                                sSQL = queries.GetDropDownQueryString(lookupcolumn("DefaultMethodName") & "", True, LookupValues, TextField, ValueField)
                                Try
                                    queries.RunQuery(sSQL, tblDefaultPossibilities)
                                    If tblDefaultPossibilities.Rows.Count = 1 Then
                                        DropDownValue = tblDefaultPossibilities.Rows(0)("ValueField") & ""
                                        ForceValue = ForceBoolean(lookupcolumn("ForceDefaultValue")) Or gForcingAllDefaultsSourceTable <> ""
                                    ElseIf tblDefaultPossibilities.Rows.Count = 0 And lookupcolumn("DefaultMethodName") & "" <> "DefaultOffRoadEquipmentType" Then
                                        DropDownValue = ""
                                        ForceValue = ForceBoolean(lookupcolumn("ForceDefaultValue")) Or gForcingAllDefaultsSourceTable <> ""
                                    End If
                                Catch e As Exception
                                End Try
                            End If

                            ' PutValueInCell hands back the cell or control it wrote through
                            ' NewDataCell and NewComboBox, which the highlight check and the
                            ' recursion below then use.
                            PutValueInCell(subModule, SubModuleIndex, onScreenOnly, dataGridViewCell, DataGridRow, control, lookupcolumn("DropDownTypeName") & "", LookupValues, lookupcolumn("datafieldname"), lookupcolumn("ControlTypePrefix"), ForceBoolean(MyRow("UserCanOverride")), DropDownValue, ForceValue, NewDataCell, NewComboBox)

                            'need to have the highlighting checks after to check for changes back to original
                            CheckHighlight(NewDataCell, NewComboBox) 'cell is used by dropdowns or datagrid columns - both allow something that is not a dropdown
                            ' Recursion follows only a field that received a default and has not
                            ' cascaded yet. Its name is recorded first, so a cycle of dependencies
                            ' ends. CascadeSubModule is never assigned, so the nested call gets
                            ' the default structure.
                            If lookupcolumn("DefaultMethodName") & "" <> "" Then
                                If DropDownValue Is Nothing = False Then
                                    If InStr(1, gCascadeListProcessed & ",", "," & lookupcolumn("DataFieldName") & ",") = 0 Then
                                        frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + 1
                                        frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
                                        frmMain.lblWaitMessage.Text = "Cascading Defaults to " & lookupcolumn("DataFieldName")
                                        frmMain.lblWaitMessage.Refresh()
                                        gCascadeListProcessed = gCascadeListProcessed & "," & lookupcolumn("DataFieldName")
                                        CheckForTriggers(CascadeSubModule, onScreenOnly, NewDataCell, NewComboBox, lookupcolumn("DataFieldName"))
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next lookupcolumn
            End If


            'do the update of intermediate fields
            frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
            frmMain.lblWaitMessage.Text = ""
            frmMain.lblWaitMessage.Refresh()
            ' Off screen, consecutive rows with one DefaultValueGrouping form a batch. When the
            ' grouping changes, the finished batch runs its lookups once if any of its rows'
            ' grouping is not yet in gCascadeListProcessedGroupings; for a blank grouping, the
            ' dropdown type is checked instead. Rows with a blank grouping each close the previous
            ' batch. E.g. with groupings G1, G1, G2, the G1 pair runs when G2 arrives, and G2 runs
            ' after the loop.
            If ForceBoolean(MyRow("IsDropDown")) = False And onScreenOnly = False Then
                If LastDropDownGroupingWhenChanged <> MyRow("DefaultValueGrouping") & "" Or (LastDropDownGroupingWhenChanged & "") = "" Then
                    NothingPerformedAtThisGroupingYet = False
                    For J = 1 To UBound(DefaultValueSourceCells)
                        If (InStr(1, gCascadeListProcessedGroupings & ",", "," & DefaultValueSourceCells(J)("defaultvaluegrouping") & ",") = 0 And DefaultValueSourceCells(J)("defaultvaluegrouping") & "" <> "") Or _
                           (InStr(1, gCascadeListProcessedGroupings & ",", "," & DefaultValueSourceCells(J)("dropdowntypename") & ",") = 0 And DefaultValueSourceCells(J)("defaultvaluegrouping") & "" = "") Then
                            NothingPerformedAtThisGroupingYet = True
                            Exit For
                        End If
                    Next J
                    If NothingPerformedAtThisGroupingYet = True Then  'need to perform the LookupValuesTable update
                        ' J is the first batch row found unprocessed, where the loop above
                        ' stopped.
                        frmMain.lblWaitMessage.Text = "Cascading Defaults to " & MyRow("DataFieldName") & IIf(DefaultValueSourceCells(J)("defaultvaluegrouping") & "" <> "", " and related", "")
                        frmMain.lblWaitMessage.Refresh()
                        queries.GetOffScreenDefaultValueLookupStrings(Not (onScreenOnly) Or subModule.SubModuleID = 0 And triggerFieldName = "", DefaultValueSourceCells, LookupValuesForChangedRows, DefaultValueLookupStrings)
                        queries.PerformOffScreenDefaultValueLookups(Not (onScreenOnly) Or Not (subModule.SubModuleID = 0 And triggerFieldName = ""), dataGridViewCell, control, DefaultValueLookupStrings)
                    End If
                    HighestLookupValuesUpperBound = 0
                    ReDim DefaultValueSourceCells(HighestLookupValuesUpperBound)
                    LastDropDownGroupingWhenChanged = MyRow("DefaultValueGrouping") & ""
                End If
                HighestLookupValuesUpperBound = HighestLookupValuesUpperBound + 1
                ReDim Preserve DefaultValueSourceCells(HighestLookupValuesUpperBound)
                DefaultValueSourceCells(HighestLookupValuesUpperBound) = MyRow
                ' The batch is given the lookup values of its most recently added row.
                LookupValuesForChangedRows = LookupValues
            End If
        Next
        ' Runs the last batch, which no grouping change closed. MyRow still holds the loop's last
        ' row for the message.
        If HighestLookupValuesUpperBound > 0 And onScreenOnly = False Then
            NothingPerformedAtThisGroupingYet = False

            For J = 1 To UBound(DefaultValueSourceCells)
                If (InStr(1, gCascadeListProcessedGroupings & ",", "," & DefaultValueSourceCells(J)("defaultvaluegrouping") & ",") = 0 And DefaultValueSourceCells(J)("defaultvaluegrouping") & "" <> "") Or _
                   (InStr(1, gCascadeListProcessedGroupings & ",", "," & DefaultValueSourceCells(J)("dropdowntypename") & ",") = 0 And DefaultValueSourceCells(J)("defaultvaluegrouping") & "" = "") Then
                    NothingPerformedAtThisGroupingYet = True
                    Exit For
                End If
            Next J
            If NothingPerformedAtThisGroupingYet = True Then  'need to perform the LookupValuesTable update
                frmMain.lblWaitMessage.Text = "Cascading Defaults to " & MyRow("DataFieldName") & IIf(DefaultValueSourceCells(J)("defaultvaluegrouping") & "" <> "", " and related", "")
                frmMain.lblWaitMessage.Refresh()
                queries.GetOffScreenDefaultValueLookupStrings(Not (onScreenOnly) Or subModule.SubModuleID = 0 And triggerFieldName = "", DefaultValueSourceCells, LookupValuesForChangedRows, DefaultValueLookupStrings)
                queries.PerformOffScreenDefaultValueLookups(Not (onScreenOnly) Or Not (subModule.SubModuleID = 0 And triggerFieldName = ""), dataGridViewCell, control, DefaultValueLookupStrings)
            End If
        End If
        ' An on-screen edit of one of these land-use columns also refreshes the population and
        ' employment figures on the form.
        If onScreenOnly = True And OwningGridView IsNot Nothing Then
            If OwningGridView.Columns(ColIndex).Tag = "Population" Or _
               OwningGridView.Columns(ColIndex).Tag = "Employment" Or _
               OwningGridView.Columns(ColIndex).Tag = "LotAcreage" Or _
               OwningGridView.Columns(ColIndex).Tag = "LandUseType" Or _
               OwningGridView.Columns(ColIndex).Tag = "LandUseSubType" Or _
               OwningGridView.Columns(ColIndex).Tag = "LandUseUnitAmount" Or _
               OwningGridView.Columns(ColIndex).Tag = "LandUseSquareFeet" Then
                frmMain.RecalcOnScreenPopulationAndEmployment()
            End If
        End If
        ' The triggering cell or control is rechecked last, after every field it fed has changed.
        CheckHighlight(dataGridViewCell, control)
        If EnteredInFunctionAtTopLevel = True Then
            ' Phase work runs only when all defaults were forced at top level, and only once per
            ' outermost call.
            If gForcingAllDefaultsSourceTable <> "" Then
                queries.AssignPhaseNumbers()
                queries.AssignPhaseDates(onScreenOnly)
                calcs.BreakOutPhaseYears()

                For I = 1 To UBound(gSubModule)
                    If gSubModule(I).RequiresPhase = True And gSubModule(I).HasChemicalCalculations = True Then
                    End If
                Next I
                ReloadPhaseCombos() 'sets combobox choices and tag to reload data once
            End If
            Cursor.Current = Cursors.Arrow
            frmMain.lblWaitMessage.Text = ""
            frmMain.lblWaitMessage.Refresh()
            frmMain.ProgressBar1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Writes a default into one field and hands the written cell or control back through retcell
    ''' or retctl. The field is either a grid cell in rowgrid whose column Tag is fieldtofill, or
    ''' the form control named ControlTypePrefix plus fieldtofill. A shadow "Default" cell or
    ''' control, when present, receives any given default so CheckHighlight can compare against it.
    ''' The visible value is replaced only when it is empty ("0" also counts for text) or
    ''' ForceDefault is set. A defaultvalue of Nothing means no new default. The field also joins
    ''' the dirty list.
    ''' </summary>
    Friend Sub PutValueInCell(ByVal SubModule As udtSubModuleInfo, ByVal DirtyFieldIndex As Long, ByVal OnScreenOnly As Boolean, ByVal cell As DataGridViewCell, ByRef rowgrid As DataGridViewRow, ByVal ctl As Control, ByVal DropDownTypeName As String, ByVal lookupvalues() As String, ByVal fieldtofill As String, ByVal ControlTypePrefix As String, ByVal UserCanOverride As Boolean, ByVal defaultvalue As String, ByVal ForceDefault As Boolean, ByRef retcell As DataGridViewCell, ByRef retctl As Control)

        Dim TextField As String
        Dim ValueField As String
        Dim RowNum As Integer
        Dim ColNum As Integer
        Dim sSQL As String
        Dim tblDefaultPossibilities As New DataTable
        If cell IsNot Nothing Then
            ' In grid mode, the name added to the dirty list is the column of the cell passed in,
            ' not fieldtofill; a list of "All" already covers every field.
            If InStr(1, gSubModule(DirtyFieldIndex).DirtyFieldList & ",", "," & cell.OwningColumn.Tag & ",") = 0 And gSubModule(DirtyFieldIndex).DirtyFieldList <> "All" Then
                gSubModule(DirtyFieldIndex).DirtyFieldList = gSubModule(DirtyFieldIndex).DirtyFieldList & "," & cell.OwningColumn.Tag
            End If
            Dim DefaultCell As DataGridViewCell = Nothing
            retcell = Nothing
            ' Target and shadow cells are found by column Tag; the shadow's Tag is "Default" plus
            ' the field name.
            For Each col As DataGridViewCell In rowgrid.Cells
                If col.OwningColumn.Tag = "Default" & fieldtofill Then
                    DefaultCell = col
                End If
                If col.OwningColumn.Tag = fieldtofill Then
                    retcell = col
                End If
            Next col
            If retcell Is Nothing = False Then
                RowNum = retcell.RowIndex
                ColNum = retcell.ColumnIndex
            End If

            ' Combo cells are rebuilt as a fresh DataGridViewComboBoxCell holding the list that
            ' fits this row's lookup values.
            If TypeOf retcell Is DataGridViewComboBoxCell Then
                Dim NewDataCell As DataGridViewComboBoxCell = New DataGridViewComboBoxCell
                If DefaultCell Is Nothing = False And defaultvalue Is Nothing = False Then
                    DefaultCell.Value = defaultvalue & ""
                End If
                ' A filled cell keeps its value unless forced; the shadow has already taken the
                ' default above.
                If retcell.Value & "" <> "" And ForceDefault = False Then
                    defaultvalue = Nothing
                End If

                sSQL = queries.GetDropDownQueryString(DropDownTypeName, False, lookupvalues, TextField, ValueField)
                queries.RunQuery(sSQL, tblDefaultPossibilities)
                ' With no list query, the fresh cell gets no items and receives only the value
                ' written at the end.
                If sSQL <> "" Then
                    ' An overridable list holds plain text items, with the kept or default value
                    ' put at the top if missing, so a value typed outside the list survives. A
                    ' fixed list is bound to the table: the value is used when listed, otherwise a
                    ' single row is taken, otherwise the cell is left null.
                    If UserCanOverride = True Then
                        NewDataCell.Tag = "UserCanEdit"
                        NewDataCell.Items.Clear()
                        FillComboManually(NewDataCell, tblDefaultPossibilities, TextField, ValueField)
                        If defaultvalue Is Nothing = False Then
                            ExpandComboToIncludeValue(NewDataCell, defaultvalue & "")
                            NewDataCell.Value = defaultvalue & ""
                        Else
                            ExpandComboToIncludeValue(NewDataCell, retcell.Value & "")
                            NewDataCell.Value = retcell.Value & ""
                        End If
                    Else
                        ' The current value is carried over when no default applies.
                        If defaultvalue Is Nothing Then defaultvalue = retcell.Value & ""
                        NewDataCell.DisplayMember = TextField
                        NewDataCell.ValueMember = ValueField
                        NewDataCell.DataSource = tblDefaultPossibilities
                        NewDataCell.Tag = "UserCannotEdit"

                        If defaultvalue Is Nothing = False Then
                            If ComboContains(NewDataCell, defaultvalue & "") = True Then
                                NewDataCell.Value = defaultvalue & ""
                            ElseIf NewDataCell.DataSource.rows.Count = 1 Then
                                NewDataCell.Value = NewDataCell.DataSource.rows(0)("ValueField")
                            Else
                                NewDataCell.Value = DBNull.Value
                            End If
                        ElseIf NewDataCell.DataSource.rows.Count = 1 Then
                            NewDataCell.Value = NewDataCell.Items(0)("ValueField")
                        Else
                            NewDataCell.Value = DBNull.Value
                        End If
                    End If
                    ' The chosen value is kept as text and written again after the cell is placed
                    ' in the row at the end.
                    defaultvalue = NewDataCell.Value & ""
                    NewDataCell.DisplayStyleForCurrentCellOnly = True
                    NewDataCell.AutoComplete = True
                End If

                ' Change handling is suppressed while the cell is swapped, and a failed swap is
                ' ignored.
                gDisableFieldChanges = True
                Try
                    rowgrid.Cells(ColNum) = NewDataCell
                    If rowgrid.Cells.Count > rowgrid.DataGridView.Columns.Count Then rowgrid.Cells.RemoveAt(ColNum + 1) 'Mono's cell setter inserts the cell rather than replacing it
                Catch
                End Try
                gDisableFieldChanges = False

                retcell = NewDataCell
                NewDataCell.Value = defaultvalue

            ElseIf TypeOf retcell Is DataGridViewCheckBoxCell Then
                ' Check boxes take any given default, whether or not the box was already set and
                ' whatever ForceDefault says.
                Dim NewDataCell As DataGridViewCheckBoxCell = retcell
                If DefaultCell Is Nothing = False And defaultvalue Is Nothing = False Then
                    DefaultCell.Value = ForceBoolean(defaultvalue)
                End If
                If defaultvalue Is Nothing = False Then
                    NewDataCell.Value = ForceBoolean(defaultvalue)
                End If
                'changed event testing handler is hooked in when the datagrid is created
            ElseIf TypeOf retcell Is CalendarCell Then
                ' Dates are stored as MM/dd/yyyy text after CDate parses the default. An empty
                ' default clears the shadow and, unless the cell keeps its value, the cell too.
                Dim NewDataCell As CalendarCell = retcell
                If DefaultCell Is Nothing = False And defaultvalue Is Nothing = False Then
                    If defaultvalue = "" Then
                        DefaultCell.Value = DBNull.Value
                    Else
                        DefaultCell.Value = CDate(defaultvalue).ToString("MM/dd/yyyy")
                    End If
                End If
                If NewDataCell.Value & "" <> "" And ForceDefault = False Then
                    defaultvalue = Nothing
                End If
                If defaultvalue Is Nothing = False Then
                    If defaultvalue = "" Then
                        NewDataCell.Value = DBNull.Value
                    Else
                        NewDataCell.Value = CDate(defaultvalue).ToString("MM/dd/yyyy")
                    End If
                End If
            Else 'textbox
                If retcell Is Nothing = False Then
                    Dim NewDataCell As DataGridViewTextBoxCell = retcell
                    If DefaultCell Is Nothing = False And defaultvalue Is Nothing = False Then
                        If defaultvalue & "" = "" Then
                            DefaultCell.Value = DBNull.Value
                        Else
                            DefaultCell.Value = defaultvalue
                        End If
                    End If
                    ' "0" counts as empty, so a zero is replaced by the default: a cell holding
                    ' "0" with default "12" becomes 12, while "5" stays unless forced.
                    If NewDataCell.Value & "" <> "" And NewDataCell.Value & "" <> "0" And ForceDefault = False Then
                        defaultvalue = Nothing
                    End If
                    If defaultvalue Is Nothing = False Then
                        If defaultvalue & "" = "" Then
                            NewDataCell.Value = DBNull.Value
                        Else
                            NewDataCell.Value = defaultvalue
                        End If
                    End If
                End If
            End If
            ' Read back from the row so the caller gets the cell the row now holds, including a
            ' new combo cell.
            If retcell Is Nothing = False Then
                retcell = rowgrid.Cells(ColNum)
            End If
        ElseIf ctl Is Nothing = False Then
            ' In control mode the name added to the dirty list is fieldtofill itself.
            If InStr(1, gSubModule(DirtyFieldIndex).DirtyFieldList & ",", "," & fieldtofill & ",") = 0 And gSubModule(DirtyFieldIndex).DirtyFieldList <> "All" Then
                gSubModule(DirtyFieldIndex).DirtyFieldList = gSubModule(DirtyFieldIndex).DirtyFieldList & "," & fieldtofill
            End If
            ' The shadow control swaps a "cbx" prefix for "txt", so a combo "cbxLandUseType" is
            ' compared with "txtDefaultLandUseType". Text boxes and check boxes keep their own
            ' prefix.
            retctl = frmMain.GetControlByName(ControlTypePrefix & fieldtofill)
            Dim DefaultControl As Control = frmMain.GetControlByName(Replace(ControlTypePrefix, "cbx", "txt") & "Default" & fieldtofill)
            Dim ds As New DataSet
            If TypeOf retctl Is ComboBox Then
                Dim NewComboBox As ComboBox = retctl
                If DefaultControl Is Nothing = False And defaultvalue Is Nothing = False Then
                    DirectCast(DefaultControl, TextBox).Text = defaultvalue & ""
                End If
                Dim PreviousValue As String = ""
                sSQL = queries.GetDropDownQueryString(DropDownTypeName, False, lookupvalues, TextField, ValueField)
                queries.RunQuery(sSQL, ds.Tables.Add("DropDown" & fieldtofill))
                If sSQL <> "" Then
                    ' An overridable combo keeps its text unless empty or forced. List rows are
                    ' appended to the existing items, and the current text and the default are put
                    ' at the top if missing.
                    If UserCanOverride = True Then
                        If NewComboBox.Text & "" <> "" And ForceDefault = False Then
                            defaultvalue = Nothing
                        End If
                        FillComboManually(NewComboBox, ds.Tables("DropDown" & fieldtofill), TextField, ValueField)
                        ExpandComboToIncludeValue(NewComboBox, NewComboBox.Text)
                        If defaultvalue Is Nothing = False Then
                            ExpandComboToIncludeValue(NewComboBox, defaultvalue & "")
                            NewComboBox.Text = defaultvalue & ""
                        Else
                            ExpandComboToIncludeValue(NewComboBox, NewComboBox.Text & "")
                            NewComboBox.Text = NewComboBox.Text & ""
                        End If
                    Else
                        ' A fixed combo is rebound to the new list with change handling
                        ' suppressed. The prior SelectedValue is kept unless empty or forced, then
                        ' reselected by matching its text against each row's ValueField. Otherwise
                        ' a single row is taken, or the selection is cleared.
                        gDisableFieldChanges = True
                        PreviousValue = NewComboBox.SelectedValue & ""
                        If NewComboBox.SelectedValue & "" <> "" And ForceDefault = False Then
                            defaultvalue = Nothing
                        End If
                        If defaultvalue Is Nothing Then
                            defaultvalue = NewComboBox.SelectedValue
                        End If
                        NewComboBox.DisplayMember = TextField
                        NewComboBox.ValueMember = ValueField
                        NewComboBox.DataSource = ds.Tables("DropDown" & fieldtofill)
                        If defaultvalue Is Nothing = False Then

                            If ComboContains(NewComboBox, defaultvalue & "") = True Then
                                For I As Integer = 1 To NewComboBox.Items.Count 'matched as text, since the listed value may be a number (Mono matches SelectedValue by type)
                                    If NewComboBox.Items(I - 1)("ValueField").ToString = defaultvalue & "" Then NewComboBox.SelectedIndex = I - 1
                                Next I
                            ElseIf NewComboBox.Items.Count = 1 Then
                                NewComboBox.SelectedValue = NewComboBox.Items(0)("ValueField")
                            Else
                                NewComboBox.SelectedValue = DBNull.Value
                            End If
                        ElseIf NewComboBox.Items.Count = 1 Then
                            NewComboBox.SelectedValue = NewComboBox.Items(0)("ValueField")
                        Else
                            NewComboBox.SelectedValue = DBNull.Value
                        End If
                        gDisableFieldChanges = False
                        ' On screen, a selection that actually changed cascades into this field
                        ' once. Recording the field in gCascadeListProcessed first stops the
                        ' cascade from coming back to it.
                        If PreviousValue & "" <> NewComboBox.SelectedValue & "" And OnScreenOnly = True Then
                            If InStr(1, gCascadeListProcessed & ",", "," & fieldtofill & ",") = 0 Then ' this prevents a reset of the highlighting that would include cascaded defaults
                                frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + 1
                                frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
                                frmMain.lblWaitMessage.Text = "Cascading to dropdown " & fieldtofill
                                frmMain.lblWaitMessage.Refresh()
                                gCascadeListProcessed = gCascadeListProcessed & "," & fieldtofill
                                CheckForTriggers(SubModule, OnScreenOnly, retcell, retctl, fieldtofill)
                            End If
                        End If
                    End If
                    NewComboBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
                End If

            ElseIf TypeOf retctl Is CheckBox Then
                Dim NewCheckBox As CheckBox = retctl
                If DefaultControl Is Nothing = False And defaultvalue Is Nothing = False Then
                    DirectCast(DefaultControl, CheckBox).Checked = ForceBoolean(defaultvalue)
                End If
                If defaultvalue Is Nothing = False Then
                    NewCheckBox.Checked = ForceBoolean(defaultvalue)
                End If
                'changed event testing handler is hooked in when the control is created
            Else 'text box
                If retctl Is Nothing = False Then
                    If DefaultControl Is Nothing = False And defaultvalue Is Nothing = False Then
                        Dim DefaultTextBox As TextBox = DefaultControl
                        DefaultTextBox.Text = defaultvalue & ""
                        ' Numbers are shown with thousands separators and up to eight decimals.
                        ' Commas are removed first because Val stops at a comma, so "1,234" would
                        ' read as 1. Format leaves a bare point on whole numbers, which is
                        ' trimmed: "1234" becomes "1,234." and then "1,234".
                        If IsNumeric(DefaultTextBox.Text & "") = True Then
                            DefaultTextBox.Text = Format(Val(Replace(DefaultTextBox.Text, ",", "")), "#,##0.########")
                            If Right(DefaultTextBox.Text, 1) = "." Then
                                DefaultTextBox.Text = Left(DefaultTextBox.Text, Len(DefaultTextBox.Text) - 1)
                            End If
                        End If
                    End If
                    Dim NewTextBox As TextBox = retctl
                    ' As for grid text cells, "0" counts as empty and is replaced by the default.
                    If NewTextBox.Text & "" <> "" And NewTextBox.Text & "" <> "0" And ForceDefault = False Then
                        defaultvalue = Nothing
                    End If
                    If defaultvalue Is Nothing = False Then
                        NewTextBox.Text = defaultvalue & ""
                    End If
                    ' The field itself is formatted the same way whether or not it took the
                    ' default.
                    If IsNumeric(NewTextBox.Text & "") = True Then
                        NewTextBox.Text = Format(Val(Replace(NewTextBox.Text, ",", "")), "#,##0.########")
                        If Right(NewTextBox.Text, 1) = "." Then
                            NewTextBox.Text = Left(NewTextBox.Text, Len(NewTextBox.Text) - 1)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Colours a field yellow and lists it in gHighlightedFieldList when it differs from its shadow
    ''' default and queries.IsHighlightable accepts its name. Otherwise it restores the field's
    ''' colour and removes it from the list. Fields with no shadow are left untouched. For grid
    ''' cells the list tracks columns, not single cells.
    ''' </summary>
    Sub CheckHighlight(ByVal cell As DataGridViewCell, ByVal ctl As Control)
        If cell Is Nothing = False Then
            Dim mydefaultcell As DataGridViewCell
            Dim myrowgrid As DataGridViewRow = cell.OwningRow
            mydefaultcell = Nothing
            For Each mycell As DataGridViewCell In myrowgrid.Cells
                If mycell.OwningColumn.Tag = "Default" & cell.OwningColumn.Tag Then
                    mydefaultcell = mycell
                End If
            Next mycell
            If mydefaultcell Is Nothing = False Then
                If cell.Value & "" <> mydefaultcell.Value & "" And queries.IsHighlightable(cell.OwningColumn.Tag) = True Then
                    cell.Style.BackColor = Color.Yellow
                    ' Removing before appending keeps one entry per name: ",A,B," with B becomes
                    ' ",A," and then ",A,B,".
                    gHighlightedFieldList = Replace(gHighlightedFieldList, "," & cell.OwningColumn.Tag & ",", ",") & cell.OwningColumn.Tag & ","
                Else
                    cell.Style.BackColor = myrowgrid.DefaultCellStyle.BackColor
                    Dim mydatagridview As DataGridView = myrowgrid.DataGridView
                    ' After removal, the column is listed again if any other row of the grid still
                    ' differs from its default. E.g. if rows 1 and 2 both differ and row 1 is
                    ' reset, the name is removed, then re-added because of row 2.
                    gHighlightedFieldList = Replace(gHighlightedFieldList, "," & cell.OwningColumn.Tag & ",", ",")
                    If mydatagridview Is Nothing = False Then
                        For Each dgr As DataGridViewRow In mydatagridview.Rows
                            Dim myc As DataGridViewCell = dgr.Cells(cell.ColumnIndex)
                            Dim mydefaultc As DataGridViewCell = dgr.Cells(mydefaultcell.ColumnIndex)
                            If (myc.Value & "") <> (mydefaultc.Value & "") And queries.IsHighlightable(cell.OwningColumn.Tag) = True Then
                                gHighlightedFieldList = gHighlightedFieldList & cell.OwningColumn.Tag & ","
                                Exit For
                            End If
                        Next dgr
                    End If
                End If
            End If
        ElseIf ctl Is Nothing = False Then
            ' The shadow name is "txtDefault" plus the name after the prefix for "cbx" and "txt"
            ' controls, and "chkDefault" plus that name for check boxes; "cbxLandUseType" gives
            ' "txtDefaultLandUseType".
            Dim mydefaultcontrol As Control = frmMain.GetControlByName(Replace(Left(ctl.Name, 3), "cbx", "txt") & "Default" & Mid(ctl.Name, 4))
            If TypeOf ctl Is ComboBox Then
                If mydefaultcontrol Is Nothing = False Then
                    Dim mycombobox As ComboBox = ctl
                    ' Combos are compared by their shown text against the shadow text box.
                    If (mycombobox.Text & "") <> (DirectCast(mydefaultcontrol, TextBox).Text & "") And queries.IsHighlightable(Mid(ctl.Name, 4)) = True Then
                        mycombobox.BackColor = Color.Yellow
                        gHighlightedFieldList = Replace(gHighlightedFieldList, "," & Mid(ctl.Name, 4) & ",", ",") & Mid(ctl.Name, 4) & ","
                    Else
                        mycombobox.BackColor = Color.White
                        gHighlightedFieldList = Replace(gHighlightedFieldList, "," & Mid(ctl.Name, 4) & ",", ",")
                    End If
                End If
            ElseIf TypeOf ctl Is CheckBox Then
                If mydefaultcontrol Is Nothing = False Then
                    Dim mycheckbox As CheckBox = ctl
                    ' Check boxes compare their Checked states as text.
                    If (mycheckbox.Checked & "") <> (DirectCast(mydefaultcontrol, CheckBox).Checked & "") And queries.IsHighlightable(Mid(ctl.Name, 4)) = True Then
                        mycheckbox.BackColor = Color.Yellow
                        gHighlightedFieldList = Replace(gHighlightedFieldList, "," & Mid(ctl.Name, 4) & ",", ",") & Mid(ctl.Name, 4) & ","
                    Else
                        mycheckbox.BackColor = Color.White
                        gHighlightedFieldList = Replace(gHighlightedFieldList, "," & Mid(ctl.Name, 4) & ",", ",")
                    End If
                End If
            Else 'textbox
                If mydefaultcontrol Is Nothing = False Then
                    Dim mytextbox As TextBox = ctl
                    If (mytextbox.Text & "") <> (DirectCast(mydefaultcontrol, TextBox).Text & "") And queries.IsHighlightable(Mid(ctl.Name, 4)) = True Then
                        mytextbox.BackColor = Color.Yellow
                        mytextbox.ForeColor = Color.Black
                        gHighlightedFieldList = Replace(gHighlightedFieldList, "," & Mid(ctl.Name, 4) & ",", ",") & Mid(ctl.Name, 4) & ","
                    Else
                        mytextbox.BackColor = Color.White
                        mytextbox.ForeColor = Color.Black
                        gHighlightedFieldList = Replace(gHighlightedFieldList, "," & Mid(ctl.Name, 4) & ",", ",")
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A full rebuild creates columns from the display parameters, then rows from the fill query,
    ''' recording each row's LineID and, for construction phases, its phase number and name.
    ''' Afterwards, every dropdown column of the built rows gets its combo cell through
    ''' PutValueInCell without forcing, so stored values stay, and every field is highlight-checked.
    ''' Nothing happens when the grid for the season is missing.
    ''' </summary>
    Friend Sub ReloadGrid(ByRef SubModule As udtSubModuleInfo, ByVal row As DataGridViewRow) 'row Is Nothing rebuilds the grid from the database, otherwise only that row's dropdowns (and a new row's defaults)
        Dim DataGridViewIdx As Long = IIf(SubModule.RequiresSeason = True, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1)
        Dim dg As DataGridView = SubModule.DataGrid(DataGridViewIdx)
        Dim ParamTable As New DataTable
        Dim FillTable As New DataTable
        Dim FieldInfoTable As New DataTable
        Dim tblDefaultPossibilities As New DataTable
        Dim RowsToBuild As New List(Of DataGridViewRow)
        ' PutValueInCell appends to the dirty list while cells are built; this saved copy is put
        ' back at the end.
        Dim SavedDirtyFieldList As String = SubModule.DirtyFieldList
        Dim LookupValues() As String
        Dim ListLookupValues() As String
        Dim DropDownValue As String
        Dim TextField As String
        Dim ValueField As String
        Dim NewDataCell As DataGridViewCell
        Dim NewComboBox As Control
        Dim ColumnIndex As Integer
        Dim I As Long

        If dg Is Nothing Then Exit Sub
        queries.RunQuery(queries.GetGridDisplayParametersQueryString(SubModule), ParamTable)
        ' Field change handling stays off for the whole build.
        gDisableFieldChanges = True
        If row Is Nothing Then
            dg.Rows.Clear()
            dg.Columns.Clear()
            ' One flag per column, indexed from 0 by column position, which dg.Columns.Add
            ' returns. A column is flagged when it has a dropdown type or holds dates.
            ReDim SubModule.ForceComboboxColumns(ParamTable.Rows.Count - 1)
            For Each ParamRow As DataRow In ParamTable.Rows 'one column per field, then the hidden default and helper columns, in display order
                Dim NewColumn As DataGridViewColumn
                If ForceBoolean(ParamRow("IsCheckBox")) Then
                    NewColumn = New DataGridViewCheckBoxColumn
                ElseIf ForceBoolean(ParamRow("IsDateField")) Then
                    NewColumn = New CalendarColumn
                Else
                    NewColumn = New DataGridViewTextBoxColumn 'dropdown cells are put in row by row, since each row's list depends on the row
                End If
                NewColumn.Name = ParamRow("DataFieldName") & ""
                NewColumn.Tag = ParamRow("DataFieldName") & ""
                NewColumn.HeaderText = ParamRow("GridColumnHeader") & ""
                NewColumn.Visible = ForceBoolean(ParamRow("IsVisible"))
                If Val(ParamRow("GridFieldWidth") & "") > 0 Then NewColumn.Width = Val(ParamRow("GridFieldWidth") & "")
                SubModule.ForceComboboxColumns(dg.Columns.Add(NewColumn)) = (ParamRow("DropDownTypeName") & "" <> "") Or ForceBoolean(ParamRow("IsDateField"))
            Next ParamRow

            queries.RunQuery(queries.GetGridFillQueryString(SubModule), FillTable)
            ' These arrays are used from index 1, one slot per loaded row.
            ReDim SubModule.OriginalLineIDs(FillTable.Rows.Count)
            ReDim SubModule.OriginalPhaseNumbers(FillTable.Rows.Count)
            ReDim SubModule.OriginalPhaseNames(FillTable.Rows.Count)
            I = 0
            For Each FillRow As DataRow In FillTable.Rows
                I += 1
                Dim NewRow As DataGridViewRow = dg.Rows(dg.Rows.Add())
                For Each col As DataGridViewColumn In dg.Columns
                    If FillTable.Columns.Contains(col.Tag) Then NewRow.Cells(col.Index).Value = If(TypeOf col Is DataGridViewTextBoxColumn And Not IsDBNull(FillRow(col.Tag)), FillRow(col.Tag) & "", FillRow(col.Tag)) 'a number as text, as typed: Mono parses what is typed over a cell into the type of its value
                Next col
                SubModule.OriginalLineIDs(I) = Val(FillRow("LineID") & "") 'what is deleted on save is what is missing from this list
                If SubModule.DataTableName = "tblConstructionPhase" Then 'renamed phases are found on save by their numbers
                    SubModule.OriginalPhaseNumbers(I) = FillRow("PhaseNumber") & ""
                    SubModule.OriginalPhaseNames(I) = FillRow("PhaseName") & ""
                End If
                RowsToBuild.Add(NewRow)
            Next FillRow
            SubModule.SuccessfullyLoadedGrid(DataGridViewIdx) = False
        Else
            RowsToBuild.Add(row)
        End If

        ColumnIndex = 0
        ' ColumnIndex counts parameter rows, so the parameter order must match the grid's column
        ' order. It does when the columns were added from the same rows above.
        For Each ParamRow As DataRow In ParamTable.Rows 'dropdown cells for every row, default values for a new row
            ' A dropdown column is built for every row; a column with a default method is built
            ' only for a new row.
            If ParamRow("DropDownTypeName") & "" <> "" Or (row IsNot Nothing AndAlso row.IsNewRow And ParamRow("DefaultMethodName") & "" <> "") Then
                queries.RunQuery(queries.GetFieldsAffectedByDropDownQueryString(SubModule, ParamRow("DataFieldName") & "", "", True), FieldInfoTable)
                For Each GridRow As DataGridViewRow In RowsToBuild
                    GridRow.Tag = SubModule.DataTableName
                    ListLookupValues = Nothing
                    DropDownValue = Nothing
                    For Each FieldInfoRow As DataRow In FieldInfoTable.Rows
                        ' Only info rows for this submodule are used. Dropdown rows give the
                        ' list's lookup values. For a new row, the info row whose dropdown type is
                        ' this column's default method is queried, and only a single candidate
                        ' becomes its default.
                        If Val(FieldInfoRow("SubModuleID") & "") = SubModule.SubModuleID Then
                            queries.GetLookupValuesForDefaultOrDropDown(FieldInfoRow, GridRow.Cells(ColumnIndex), GridRow, False, LookupValues)
                            If ForceBoolean(FieldInfoRow("IsDropDown")) Then ListLookupValues = LookupValues
                            If GridRow.IsNewRow And FieldInfoRow("dropdowntypename") & "" = ParamRow("DefaultMethodName") & "" Then
                                Try
                                    queries.RunQuery(queries.GetDropDownQueryString(FieldInfoRow("dropdowntypename") & "", True, LookupValues, TextField, ValueField), tblDefaultPossibilities)
                                    If tblDefaultPossibilities.Rows.Count = 1 Then DropDownValue = tblDefaultPossibilities.Rows(0)("ValueField") & ""
                                Catch e As Exception
                                End Try
                            End If
                        End If
                    Next FieldInfoRow
                    If ParamRow("DropDownTypeName") & "" <> "" And Not TypeOf GridRow.Cells(ColumnIndex) Is DataGridViewComboBoxCell Then 'PutValueInCell fills combo cells only
                        Dim CellValue As Object = GridRow.Cells(ColumnIndex).Value
                        GridRow.Cells(ColumnIndex) = New DataGridViewComboBoxCell
                        If GridRow.Cells.Count > dg.Columns.Count Then GridRow.Cells.RemoveAt(ColumnIndex + 1) 'Mono's cell setter inserts the cell rather than replacing it
                        GridRow.Cells(ColumnIndex).Value = CellValue
                    End If
                    ' ForceDefault is False, so stored values stay. The grid's Tag is the
                    ' gSubModule index whose dirty list is touched.
                    PutValueInCell(SubModule, Val(dg.Tag), True, GridRow.Cells(ColumnIndex), GridRow, Nothing, ParamRow("DropDownTypeName") & "", ListLookupValues, ParamRow("DataFieldName") & "", "", ForceBoolean(ParamRow("UserCanOverride")), DropDownValue, False, NewDataCell, NewComboBox)
                    ' PutValueInCell re-enables change handling after swapping a combo cell, so it
                    ' is switched off again for the next row.
                    gDisableFieldChanges = True
                Next GridRow
            End If
            ColumnIndex += 1
        Next ParamRow

        For Each GridRow As DataGridViewRow In RowsToBuild
            For Each col As DataGridViewColumn In dg.Columns
                ' Any column whose Tag contains "Default" is a shadow column and is not
                ' highlighted itself.
                If InStr(1, col.Tag, "Default") = 0 Then
                    CheckHighlight(GridRow.Cells(col.Index), Nothing)
                End If
            Next col
        Next GridRow
        SubModule.DirtyFieldList = SavedDirtyFieldList 'loading is not an edit
        gDisableFieldChanges = False
        If row Is Nothing Then
            frmMain.Timer1.Enabled = True 'Timer1_Tick checks the dropdown cells once the grid is shown
        End If
    End Sub

    ''' <summary>
    ''' Fills the controls of a form-based submodule from the first row of its fill query, or with
    ''' blanks when there is none. Each parameter row names a control by prefix: "chk" for check
    ''' boxes, "cbx" for dropdowns and "txt" otherwise; the shadow is "chkDefault" or "txtDefault"
    ''' plus the field name. Only fields whose HasDefaultValue is 0 or 2 and whose control exists
    ''' are filled. Each control's Tag gets the submodule's position in gSubModule, which
    ''' CheckForTriggers reads back, and handlers are attached on the first fill only.
    ''' </summary>
    Friend Sub ReloadFormBasedFields(ByVal SubModule As udtSubModuleInfo)
        Dim ParamTable As New DataTable
        Dim FillTable As New DataTable
        Dim FieldInfoTable As New DataTable
        Dim LookupValues() As String
        Dim TextField As String
        Dim ValueField As String
        Dim FieldValue As Object
        Dim CountIndex As Long
        Dim NotShowingList As String = ""
        Dim I As Long

        ' CountIndex stays 0 when no entry has this ID.
        For I = 1 To UBound(gSubModule)
            If gSubModule(I).SubModuleID = SubModule.SubModuleID Then
                CountIndex = I
                Exit For
            End If
        Next I
        queries.RunQuery(queries.GetGridDisplayParametersQueryString(SubModule), ParamTable)
        queries.RunQuery(queries.GetGridFillQueryString(SubModule), FillTable)
        For I = 1 To UBound(gActiveSubModules) 'the fields of this submodule that the page does not show (Land Use and Energy Use load all of Project Characteristics)
            NotShowingList &= gSubModule(gActiveSubModules(I)).NotActuallyShowingList
        Next I

        For Each ParamRow As DataRow In ParamTable.Rows
            Dim FieldName As String = ParamRow("DataFieldName") & ""
            Dim ctl As Control = frmMain.GetControlByName(IIf(ForceBoolean(ParamRow("IsCheckBox")), "chk", IIf(ParamRow("DropDownTypeName") & "" <> "", "cbx", "txt")) & FieldName)
            Dim DefaultControl As Control = frmMain.GetControlByName(IIf(ForceBoolean(ParamRow("IsCheckBox")), "chk", "txt") & "Default" & FieldName)
            If (Val(ParamRow("HasDefaultValue") & "") = 0 Or Val(ParamRow("HasDefaultValue") & "") = 2) And ctl IsNot Nothing Then 'fields only, not their Default rows
                gDisableFieldChanges = True
                If DefaultControl IsNot Nothing And FillTable.Columns.Contains("Default" & FieldName) Then 'the default first, since txtDefaultLocation copies itself into txtLocation
                    FieldValue = If(FillTable.Rows.Count > 0, FillTable.Rows(0)("Default" & FieldName), DBNull.Value)
                    If TypeOf DefaultControl Is CheckBox Then
                        DirectCast(DefaultControl, CheckBox).Checked = ForceBoolean(FieldValue)
                    Else
                        DefaultControl.Text = FieldValue & ""
                    End If
                End If
                FieldValue = If(FillTable.Rows.Count > 0, FillTable.Rows(0)(FieldName), DBNull.Value)
                If TypeOf ctl Is CheckBox Then
                    DirectCast(ctl, CheckBox).Checked = ForceBoolean(FieldValue)
                ElseIf TypeOf ctl Is ComboBox Then
                    ' List lookups come from the dropdown info rows of this submodule; when
                    ' several match, the last one wins. An overridable combo gets plain text
                    ' items, with the stored value put at the top if missing. A fixed combo is
                    ' bound to the list and selects the row whose value matches the stored value
                    ' as text.
                    Dim cbx As ComboBox = ctl
                    Dim ListTable As New DataTable
                    LookupValues = Nothing
                    queries.RunQuery(queries.GetFieldsAffectedByDropDownQueryString(SubModule, FieldName, "", True), FieldInfoTable)
                    For Each FieldInfoRow As DataRow In FieldInfoTable.Rows
                        If ForceBoolean(FieldInfoRow("IsDropDown")) And Val(FieldInfoRow("SubModuleID") & "") = SubModule.SubModuleID Then
                            queries.GetLookupValuesForDefaultOrDropDown(FieldInfoRow, Nothing, Nothing, False, LookupValues)
                        End If
                    Next FieldInfoRow
                    queries.RunQuery(queries.GetDropDownQueryString(ParamRow("DropDownTypeName") & "", False, LookupValues, TextField, ValueField), ListTable)
                    If ForceBoolean(ParamRow("UserCanOverride")) Then
                        cbx.Items.Clear()
                        FillComboManually(cbx, ListTable, TextField, ValueField)
                        ExpandComboToIncludeValue(cbx, FieldValue & "")
                        cbx.Text = FieldValue & ""
                    Else
                        cbx.DisplayMember = TextField
                        cbx.ValueMember = ValueField
                        cbx.DataSource = ListTable
                        ' Cleared to -1 first, so a stored value not in the list leaves no row
                        ' selected rather than the first.
                        cbx.SelectedIndex = -1
                        For I = 1 To cbx.Items.Count 'matched as text, since the stored and the listed value may differ in type
                            If cbx.Items(I - 1)("ValueField").ToString = FieldValue & "" Then cbx.SelectedIndex = I - 1
                        Next I
                    End If
                Else
                    ctl.Text = FieldValue & ""
                End If
                gDisableFieldChanges = False

                If ctl.Tag Is Nothing Then 'first fill: hook the change and focus handlers once
                    If TypeOf ctl Is ComboBox Then
                        AddHandler DirectCast(ctl, ComboBox).SelectedIndexChanged, AddressOf frmMain.Field_Change 'PutValueInCell sets gDisableFieldChanges around its own combo changes
                    Else
                        AddHandler ctl.Validated, AddressOf frmMain.Field_Change 'on leaving the field, like a grid cell: a cascade that writes a text or check box must not start another
                    End If
                    AddHandler ctl.GotFocus, AddressOf frmMain.Field_GotFocus
                End If
                ' Set on every fill, including fills where the handlers were already attached.
                ctl.Tag = CountIndex
                If InStr(1, NotShowingList & ",", "," & FieldName & ",") = 0 Then CheckHighlight(Nothing, ctl) 'a field the page does not show asks for no remark on it
            End If
        Next ParamRow
    End Sub
End Class
