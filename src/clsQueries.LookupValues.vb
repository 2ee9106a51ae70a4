' Gathers the inputs for drop-down lists and default values of on-screen fields. The sub fills a
' 1-based array of up to seven lookup values for one field-info row. Each value comes from the
' grid row being edited, from a main-form control, or from a one-row table query, depending on
' which active submodules own the field. The function builds the query that finds the submodule
' fields using a given drop-down type or default method. Both read gActiveSubModules and the
' gSubModule entries it indexes.
Partial Public Class clsQueries


    Friend Sub GetLookupValuesForDefaultOrDropDown(ByVal FieldInfoRow As DataRow, ByVal cell As DataGridViewCell, ByVal rowgrid As DataGridViewRow, ByVal ForceTableLookup As Boolean, ByRef lookupvalues() As String)
        Dim i, j As Integer
        Dim s1 As String
        Dim dt As New DataTable
        Dim CalculatedValue As Boolean
        Dim cellitem As DataGridViewCell
        Dim qrystr As String
        Dim thisrowtype As String

        ' Units drop-downs carry their argument in the type name itself, so "ChooseUnitsArea"
        ' gives lookupvalues(1) = "Area" with no table access. Slot 0 is left unused here and
        ' below.
        If Left(FieldInfoRow.Item("DropDownTypeName"), 11) = "ChooseUnits" Then
            ReDim lookupvalues(1)
            lookupvalues(1) = Mid(FieldInfoRow.Item("DropDownTypeName"), 12)
        Else
            ReDim lookupvalues(7)
            ' Slots stop at the first one with no field name. When a cell is passed, the grid
            ' row's Tag serves as the row type, so a slot matches by table only if the row belongs
            ' to that slot's table.
            For i = 1 To 7
                If FieldInfoRow("datafieldname" & i) & "" = "" Then Exit For
                If Not cell Is Nothing Then
                    thisrowtype = rowgrid.Tag
                Else
                    thisrowtype = FieldInfoRow("datatablename" & i) & ""
                End If
                CalculatedValue = False
                If ForceTableLookup = False Then
                    ' When several active submodules match, a later one overwrites the value set
                    ' by an earlier one. A value set here is not looked up from the table again.
                    For j = 1 To UBound(gActiveSubModules)
                        If ((FieldInfoRow("datatablename" & i) & "" = gSubModule(gActiveSubModules(j)).DataTableName And thisrowtype = FieldInfoRow("datatablename" & i) & "") Or (gSubModule(gActiveSubModules(j)).RequiresPhase And FieldInfoRow("datafieldname" & i) = "PhaseType") Or (gSubModule(gActiveSubModules(j)).RequiresLandUse And FieldInfoRow("datafieldname" & i) = "LandUseType") Or (gSubModule(gActiveSubModules(j)).DataTableName = "tblProjectCharacteristics" And FieldInfoRow("datafieldname" & i) = "UsingHistoricalEnergyUseData")) Then
                            'Need to pull this value from the table
                            If Not cell Is Nothing And FieldInfoRow("datafieldname" & i) <> "UsingHistoricalEnergyUseData" Then
                                'If row has no subtype, look at gridview., unless it is at sheet render
                                s1 = ""
                                For Each cellitem In rowgrid.Cells
                                    If cellitem.OwningColumn.Tag = FieldInfoRow("datafieldname" & i) Then
                                        If rowgrid.Index >= 0 Then
                                            ' Pending edits are committed first so that the cell's
                                            ' Value holds what the user typed rather than the last
                                            ' committed value.
                                            If cellitem.DataGridView.IsCurrentCellDirty Then cellitem.DataGridView.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                                        End If
                                        s1 = cellitem.Value & ""
                                        Exit For
                                    End If
                                Next
                                lookupvalues(i) = queries.FormatForDBEntry(s1, FieldInfoRow("datatype" & i) & "", "", "", False)
                                CalculatedValue = True
                            ElseIf Not gSubModule(gActiveSubModules(j)).HasLineID Then
                                'Otherwise we need to get the form value, as long as it is not a sheet review
                                s1 = frmMain.GetControlValueByName(FieldInfoRow("datafieldname" & i) & "", FieldInfoRow("ControlType" & i) & "")
                                lookupvalues(i) = queries.FormatForDBEntry(s1, FieldInfoRow("datatype" & i) & "", "", "", False)
                                CalculatedValue = True
                            End If
                        End If
                    Next
                End If
                ' A slot can already be filled by an earlier slot's query on the same table,
                ' because that query fetches every later field of the table in one pass.
                If CalculatedValue = False And lookupvalues(i) Is Nothing Then
                    qrystr = ""
                    For j = 1 To 7
                        If FieldInfoRow("datatablename" & i) & "" = FieldInfoRow("datatablename" & j) & "" Then
                            ' An earlier slot with the same table was already handled, so its
                            ' field is left out of this query.
                            If j < i Then Continue For
                            qrystr = qrystr & ",[" & FieldInfoRow("datafieldname" & j) & "]"
                        End If
                    Next
                    If qrystr <> "" Then
                        qrystr = "select " & Mid(qrystr, 2) & " from " & FieldInfoRow("datatablename" & i) & " " & "order by " & Mid(qrystr, 2)
                        queries.RunQuery(qrystr, dt)
                        For j = 1 To 7
                            If FieldInfoRow("datatablename" & i) & "" = FieldInfoRow("datatablename" & j) & "" And j >= i Then
                                ' Only a table with exactly one row yields a concrete value. With
                                ' zero or several rows, the slot holds the bracketed field name,
                                ' such as "[PhaseType]", instead of a value.
                                If dt.Rows.Count = 1 Then
                                    lookupvalues(j) = queries.FormatForDBEntry(dt.Rows(0).Item(FieldInfoRow("datafieldname" & j)) & "", FieldInfoRow("datatype" & j), "", "", False)
                                Else
                                    lookupvalues(j) = "[" & FieldInfoRow("datafieldname" & j) & "]"
                                End If
                            End If
                        Next
                    End If
                End If
            Next
            ' Trims the array to the filled slots. With fields in slots 1-3, Exit For leaves i = 4
            ' and the bounds become 0 to 3. If all seven slots are filled, the loop ends with i =
            ' 8, which keeps 0 to 7.
            ReDim Preserve lookupvalues(i - 1)
        End If
    End Sub

    Friend Function GetOnScreenDropDownsAndDefaultsQueryString(ByVal dropdowntypename As String)
        Dim j As Long
        Dim qrystr As String
        ' Seeding with "0" keeps the IN list valid when no submodules are active; active IDs 3 and
        ' 5 give "0,3,5".
        Dim submodulelist As String = "0"
        For j = 1 To UBound(gActiveSubModules)
            submodulelist = submodulelist & "," & gSubModule(gActiveSubModules(j)).SubModuleID
        Next
        ' Matches fields by drop-down type or default method name, with single quotes doubled.
        ' ControlTypePrefix is "chk" for data type B, "cbx" when a drop-down type is set, and
        ' "txt" otherwise.
        qrystr = "select SubModuleID,DataFieldName,DropDownTypeName,DefaultMethodName,ForceDefaultValue,case when coalesce(datatype,'')='B' then 'chk' when coalesce(dropdowntypename,'')<>'' then 'cbx' else 'txt' end as ControlTypePrefix from sysSubModuleFields where (DropDownTypeName='" & Replace(dropdowntypename, "'", "''") & "' or DefaultMethodName='" & Replace(dropdowntypename, "'", "''") & "') and SubModuleID in(" & submodulelist & ")"
        Return qrystr
    End Function

End Class
