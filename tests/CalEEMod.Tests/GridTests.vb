Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' The program as a user finds it after the first start on the shipped design document: a
''' database of its own, built and defaulted, and the main form shown on Project Characteristics.
''' frmMain_Load would look for a database beside the test runner, so its handler is taken off and
''' its steps (and those of the first Paint) are done here.
''' </summary>
Public Class StartedProgram
    Implements IDisposable
    ''' <summary>
    ''' Main is the My.Forms default instance, so the tests and the program's own references to
    ''' frmMain act on the same form.
    ''' </summary>
    Friend ReadOnly Main As frmMain = Global.CalEEMod.My.MyProject.Forms.frmMain

    Public Sub New()
        Dim folder As String = TestDatabase.NewDataFolder()
        ' If the build fails, its collected messages are joined into the exception text, so a
        ' broken fixture shows why it failed.
        If Not TestDatabase.Build(TestDatabase.ShippedWorkbook, folder) Then Throw New InvalidOperationException(String.Join(" | ", TestDatabase.Messages))
        ' Component.Events is not public, so reflection reads the form's handler list;
        ' Form.LoadEvent is the static key under which Load handlers are stored.
        Dim events As EventHandlerList = GetType(Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Main)
        Dim loadKey As Object = GetType(Form).GetField("LoadEvent", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        ' This must happen before Show, because the first Show raises Load.
        events.RemoveHandler(loadKey, events(loadKey))
        Main.Show()
        gIinitializing = False
        Run(Sub()
                ' The order matters here. The page is opened, the EMFAC tables are loaded and
                ' every default is recomputed, and only then are the page and the phase combos
                ' reloaded so that they show the computed values.
                Main.ChangeToSubModule("ProjectCharacteristics")
                datagridhandling.ReloadEMFACEmissionsTables()
                datagridhandling.RecalcAllDefaults(True)
                datagridhandling.ReloadPage()
                datagridhandling.ReloadPhaseCombos()
            End Sub)
        ' A location and a climate zone, without which Project Characteristics cannot be left.
        Run(Sub()
                ' Index 0 picks each list's first entry; any entry would do, as long as one is
                ' set.
                Main.cbxLocationScope.SelectedIndex = 0
                Main.cbxEMFAC_ID.SelectedIndex = 0
                Main.cbxClimateZone.SelectedIndex = 0
            End Sub)
        ' Remarks for the pages the tests leave, so that a default overridden on the way does not hold them.
        Main.txtProjectCharacteristicsRemarks.Text = "Grid tests"
        ' A round trip to Land Use and back with remarks present leaves both pages saved, so each
        ' test can leave them without a remark prompt.
        Visit("LandUse")
        Main.txtLandUseRemarks.Text = "Grid tests"
        Visit("ProjectCharacteristics")
    End Sub

    ''' <summary>Runs a step of the program, answering its message boxes, then lets the form catch up.</summary>
    Friend Function Run(Of T)(action As Func(Of T)) As T
        ' Assigning to Run sets the function's result. DoEvents then processes queued window
        ' messages, so events raised by the step have run before the test inspects the form.
        Run = TestDatabase.Answering(Nothing, action)
        Application.DoEvents()
    End Function

    Friend Sub Run(action As Action)
        ' The Action overload wraps the step in a Func, so both overloads share the one path
        ' through Answering; True is a throwaway result.
        Run(Function()
                action()
                Return True
            End Function)
    End Sub

    Friend Function Visit(page As String) As Boolean
        ' Visit returns what ChangeToSubModule returns, which is False when the current page
        ' refuses to be left; the tests assert on that.
        Visit = Run(Function() Main.ChangeToSubModule(page))
        For i As Integer = 1 To 50 ' Timer1's check of a grid just shown, which a user's first edit comes after
            ' This polls for at most 50 × 20 ms, about one second. It stops as soon as Timer1
            ' switches itself off, and returns anyway if the timer never does.
            If Not Main.Timer1.Enabled Then Exit For
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next
    End Function

    ''' <summary>Types into a field and leaves it, as a user does.</summary>
    Friend Sub Enter(box As Control, text As String)
        ' Focusing the box, setting its text and then moving focus elsewhere runs the box's leave
        ' handlers, as a user's typing does.
        box.Focus()
        box.Text = text
        ' The focus change runs inside Run, so any message box raised while leaving the field is
        ' answered.
        Run(Sub() Main.txtProjectCharacteristicsRemarks.Focus())
    End Sub

    Friend Function Scalar(sql As String) As Object
        Dim table As New DataTable
        queries.RunQuery(sql, table)
        ' Only the first column of the first row is returned; a query that yields no rows throws.
        Return table.Rows(0)(0)
    End Function

    Friend Shared Function Cell(row As DataGridViewRow, field As String) As DataGridViewCell
        ' Columns are matched by their Tag, which holds the database field name; First throws if
        ' no column carries that Tag.
        Return row.Cells.Cast(Of DataGridViewCell).First(Function(c) c.OwningColumn.Tag = field)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Timer1 is stopped and the form hidden before the shared connection is closed, so the
        ' timer does not keep firing after the fixture ends.
        Main.Timer1.Enabled = False
        Main.Hide()
        conn.Close()
        ' Resetting the current-page index leaves no page recorded as open for anything that runs
        ' after the fixture.
        gMainSubmoduleOnPage = 0
    End Sub
End Class

''' <summary>
''' xUnit builds a single StartedProgram for the whole class, so every test shares one form, one
''' database and the state that earlier tests leave behind.
''' </summary>
Public Class GridTests
    Implements IClassFixture(Of StartedProgram)
    Private ReadOnly P As StartedProgram
    Private ReadOnly F As frmMain

    Public Sub New(program As StartedProgram)
        P = program
        F = program.Main
        ' xUnit creates a new GridTests for each test but keeps the fixture, so each test starts
        ' from Project Characteristics whatever page the previous test ended on.
        P.Visit("ProjectCharacteristics")
    End Sub

    <Fact>
    Public Sub ProjectCharacteristicsAreFilledAndCheckedOnLeaving()
        Assert.Equal("2.2", F.txtWindSpeed.Text)
        Assert.Equal("Urban", F.cbxUrbanizationLevel.SelectedValue)
        Dim zone As Integer = F.cbxClimateZone.SelectedIndex
        ' SelectedIndex -1 clears the climate zone, which the page requires before it can be left.
        F.cbxClimateZone.SelectedIndex = -1
        Assert.False(P.Visit("LandUse"))
        ' Exactly one message, the climate zone warning, must have been shown.
        Assert.Equal({"You must enter a Climate Zone"}, TestDatabase.Messages.ToArray())
        F.cbxClimateZone.SelectedIndex = zone
        P.Enter(F.txtProjectName, "Grid test")
        Assert.True(P.Visit("LandUse"))
        ' Leaving the page saves the name, and reading the table proves it reached the database.
        Assert.Equal("Grid test", P.Scalar("select ProjectName from tblProjectCharacteristics"))
    End Sub

    <Fact>
    Public Sub GridRowsAreAddedSavedAndDeletedOnLeavingThePage()
        Assert.True(P.Visit("LandUse"))
        Dim grid As DataGridView = F.DataGridLandUse
        ' The count includes the empty new row. For example, if count is 3 there are 2 saved rows
        ' plus the new row; after the reload there are 4 rows, and the added row sits at index 2,
        ' which is count - 1.
        Dim count As Integer = grid.Rows.Count
        Dim row As DataGridViewRow = grid.Rows(grid.Rows.Add())
        StartedProgram.Cell(row, "LandUseType").Value = "Residential"
        StartedProgram.Cell(row, "LandUseSubType").Value = "Apartments Low Rise"
        StartedProgram.Cell(row, "LandUseUnitAmount").Value = "12"
        gSubModule(Val(grid.Tag)).DirtyFieldList = "All" ' as DataGrid_DefaultValuesNeeded marks a new row
        Assert.True(P.Visit("ProjectCharacteristics"))
        ' Leaving saves the row and returning reloads it from the table; the reload is what turns
        ' the subtype cell back into a combo box.
        Assert.True(P.Visit("LandUse"))
        Assert.Equal(count + 1, grid.Rows.Count)
        row = grid.Rows(count - 1)
        Assert.Equal("Apartments Low Rise", StartedProgram.Cell(row, "LandUseSubType").Value)
        Assert.IsType(Of DataGridViewComboBoxCell)(StartedProgram.Cell(row, "LandUseSubType"))
        grid.Rows.Remove(row)
        ' After the removal the page must be marked changed again, or leaving would not save the
        ' deletion.
        gSubModule(Val(grid.Tag)).DirtyFieldList = "All" ' as DataGrid_UserDeletedRow does
        Assert.True(P.Visit("ProjectCharacteristics"))
        Assert.True(P.Visit("LandUse"))
        Assert.Equal(count, grid.Rows.Count)
    End Sub

    <Fact>
    Public Sub ChangingAnInputCascadesIntoTheFieldsThatDependOnIt()
        P.Run(Sub() F.cbxUtilityCompany.SelectedValue = "Sample Municipal Utility")
        ' Choosing a utility fills its CO2 intensity, shown with a thousands separator.
        Assert.Equal("1,000", F.txtCO2IntensityFactor.Text)
        P.Run(Sub() F.cbxUtilityCompany.SelectedValue = "User Defined") ' the user gives the intensities
        ' User Defined clears the intensity for the user to fill in.
        Assert.Equal("", F.txtCO2IntensityFactor.Text)
        P.Run(Sub() F.cbxUtilityCompany.SelectedValue = "Sample Electric Company")
        Assert.Equal("700", F.txtCO2IntensityFactor.Text)

        Assert.True(P.Visit("LandUse")) ' and in a grid, typed into the empty row for a new one: a type brings its subtypes, a subtype its size metric
        Dim grid As DataGridView = F.DataGridLandUse
        Dim row As DataGridViewRow = grid.Rows(grid.NewRowIndex)
        ' OnCellClick is not public; invoking it by reflection raises CellClick as a mouse click
        ' would, and the program fills the row's lists in response.
        Dim click As MethodInfo = GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        P.Run(Sub() click.Invoke(grid, {New DataGridViewCellEventArgs(StartedProgram.Cell(row, "LandUseType").ColumnIndex, row.Index)})) ' a click gives the new row its lists
        Dim editor As ComboBox
        ' Each pass opens the cell's combo editor and picks the entry by its exact text.
        For Each field As String() In {({"LandUseType", "Recreational"}), ({"LandUseSubType", "City Park"})}
            grid.CurrentCell = StartedProgram.Cell(row, field(0))
            grid.BeginEdit(True)
            editor = grid.EditingControl
            editor.SelectedIndex = editor.FindStringExact(field(1))
            ' Only after the type is chosen, moving to another cell commits it, so the subtype
            ' list is rebuilt for that type before the subtype is edited.
            If field(0) = "LandUseType" Then P.Run(Sub() grid.CurrentCell = StartedProgram.Cell(row, "LandUseUnitAmount"))
        Next
        ' The editor is now the subtype combo, and the assert fixes its list at exactly these two
        ' entries.
        Assert.Equal({"City Park", "Golf Course"}, editor.Items.Cast(Of Object).Select(Function(item) editor.GetItemText(item)))
        P.Run(Sub() grid.CurrentCell = StartedProgram.Cell(row, "LandUseUnitAmount"))
        ' Leaving the subtype cell commits it and fills the size metric.
        Assert.Equal("Acre", StartedProgram.Cell(row, "LandUseSizeMetric").Value)
    End Sub

    <Fact>
    Public Sub AnOverriddenDefaultIsYellowAndNeedsARemarkToLeave()
        ' The remarks are cleared so that the override has no remark to explain it.
        F.txtProjectCharacteristicsRemarks.Text = ""
        P.Enter(F.txtPrecipitationFrequency, "45")
        Assert.Equal(System.Drawing.Color.Yellow, F.txtPrecipitationFrequency.BackColor)
        ' Leaving is refused while an overridden field has no remark.
        Assert.False(P.Visit("LandUse"))
        Assert.StartsWith("You have entered a non-default value", TestDatabase.Messages.Single())
        F.txtProjectCharacteristicsRemarks.Text = "Measured on site"
        Assert.True(P.Visit("ProjectCharacteristics"))
        ' Revisiting the current page keeps the overridden value and its yellow.
        Assert.Equal("45", F.txtPrecipitationFrequency.Text)
        Assert.Equal(System.Drawing.Color.Yellow, F.txtPrecipitationFrequency.BackColor)
        Assert.True(P.Visit("LandUse")) ' Land Use loads these fields too, but their yellow asks no remark there
        F.txtLandUseRemarks.Text = ""
        ' Land Use is left with its remarks blank, which must still succeed.
        Assert.True(P.Visit("ProjectCharacteristics"))
        Assert.True(P.Visit("LandUse"))
        F.txtLandUseRemarks.Text = "Grid tests"
        Assert.True(P.Visit("ProjectCharacteristics"))
        P.Enter(F.txtPrecipitationFrequency, "30")
        Assert.True(P.Visit("ProjectCharacteristics"))
    End Sub

    <Fact>
    Public Sub DefaultPutsBackTheFieldAndUndoTheSavedRows()
        P.Enter(F.txtWindSpeed, "9")
        Dim answer As DialogResult = DialogResult.No ' No: only the last field
        ' The lambda reads the local variable each time it is called, so changing answer below
        ' changes the reply to the next prompt.
        TestDatabase.Answer = Function(text, buttons) answer
        Try
            ' With No, Button68's click restores only the last field entered: wind speed goes back
            ' to 2.2 and loses its yellow.
            P.Run(Sub() F.Button68.PerformClick())
            Assert.Equal("2.2", F.txtWindSpeed.Text)
            Assert.Equal(System.Drawing.Color.White, F.txtWindSpeed.BackColor)
            answer = DialogResult.Yes ' Yes: the whole page, its number drop-down too
            P.Run(Sub() F.Button68.PerformClick())
            ' Appending an empty string turns a Nothing SelectedValue into an empty string, so a
            ' cleared list fails the comparison instead of throwing.
            Assert.Equal("2014", F.cbxOperationalYear.SelectedValue & "")
        Finally
            TestDatabase.Answer = AddressOf TestDatabase.DefaultAnswer
        End Try

        Assert.True(P.Visit("LandUse"))
        Dim count As Integer = F.DataGridLandUse.Rows.Count
        ' A blank row is added in code; Button166's click must drop it, bringing the count back to
        ' where it was.
        F.DataGridLandUse.Rows.Add()
        P.Run(Sub() F.Button166.PerformClick())
        Assert.Equal(count, F.DataGridLandUse.Rows.Count)
    End Sub

    <Fact>
    Public Sub InvalidDataIsWarnedOnLeavingAndCancelKeepsEveryRow()
        Dim grid As DataGridView = F.DataGridVehicleTrips
        ' This row count is compared at the end, to prove that Cancel lost no rows.
        Dim count As Long = CLng(P.Scalar("select count(*) from tblVehicleTrips"))
        Dim bad As DataGridViewRow
        F.txtProjectCharacteristicsRemarks.Text = "Grid tests"
        ' Every prompt is answered Cancel, which keeps the user on the current page.
        TestDatabase.Answer = Function(text, buttons) DialogResult.Cancel
        Try
            P.Enter(F.txtWindSpeed, "abc")
            Assert.False(P.Visit("LandUse"))
            Assert.StartsWith("Warning: Invalid data in field(s) Wind Speed", TestDatabase.Messages.Single())
            P.Enter(F.txtWindSpeed, "2.2")
            Assert.True(P.Visit("VehicleTrips")) ' and in a grid, where Cancel must not lose a row it numbered
            ' There are two new rows, one with letters in WD_TR and one valid; once the bad row is
            ' fixed, both must be saved, so the table grows by 2.
            bad = grid.Rows(grid.Rows.Add())
            StartedProgram.Cell(bad, "VehicleTripsLandUseSubType").Value = "City Park"
            StartedProgram.Cell(bad, "WD_TR").Value = "abc"
            StartedProgram.Cell(grid.Rows(grid.Rows.Add()), "WD_TR").Value = "7"
            ' The page is marked changed by hand, as the grid's own handlers do for user edits, so
            ' that leaving validates and saves it.
            gSubModule(Val(grid.Tag)).DirtyFieldList = "All"
            Assert.False(P.Visit("ProjectCharacteristics"))
            Assert.StartsWith("Warning: Invalid data in grid", TestDatabase.Messages.Single())
        Finally
            TestDatabase.Answer = AddressOf TestDatabase.DefaultAnswer
        End Try
        StartedProgram.Cell(bad, "WD_TR").Value = "5"
        Assert.True(P.Visit("ProjectCharacteristics"))
        ' Both rows arrive in the table, so the Cancel above discarded neither of them.
        Assert.Equal(count + 2, CLng(P.Scalar("select count(*) from tblVehicleTrips")))
        Assert.True(P.Visit("VehicleTrips")) ' letters typed over a loaded number reach the same check
        ' Rows.Count - 3 skips the new row and the last saved row, reaching the row before them.
        grid.CurrentCell = StartedProgram.Cell(grid.Rows(grid.Rows.Count - 3), "WD_TR")
        grid.BeginEdit(True)
        grid.EditingControl.Text = "abc"
        ' The letters go through the editing control and EndEdit commits them, as a user's typing
        ' would.
        grid.EndEdit()
        F.txtVehicleTripsRemarks.Text = "Grid tests"
        TestDatabase.Answer = Function(text, buttons) DialogResult.Cancel
        Try
            Assert.False(P.Visit("ProjectCharacteristics"))
            Assert.StartsWith("Warning: Invalid data in grid", TestDatabase.Messages.Single())
        Finally
            TestDatabase.Answer = AddressOf TestDatabase.DefaultAnswer
        End Try
        ' After the Cancel the grid is not reloaded, and the bad value is still in the cell for
        ' the user to correct.
        Assert.Equal("abc", grid.CurrentCell.Value)
        grid.CurrentCell.Value = "5"
        Assert.True(P.Visit("ProjectCharacteristics"))
    End Sub

    <Fact>
    Public Sub NextAndPreviousPhaseShowEachPhaseOffRoadEquipment()
        Assert.True(P.Visit("OffRoadEquipment"))
        Dim grid As DataGridView = F.DataGridOffRoadEquipment
        P.Run(Sub()
                  ' Setting -1 and then 0 changes the index even when the first phase is already
                  ' selected, so the first phase loads.
                  F.cbxPhaseNameOffRoadEquipment.SelectedIndex = -1
                  F.cbxPhaseNameOffRoadEquipment.SelectedIndex = 0
              End Sub)
        Dim first As String = gPhaseName
        ' Button62's click moves to the next phase and sets gPhaseName to it.
        P.Run(Sub() F.Button62.PerformClick())
        Dim second As String = gPhaseName
        Assert.NotEqual(first, second)
        Assert.Equal(second, F.cbxPhaseNameOffRoadEquipment.Text)
        Dim count As Integer = grid.Rows.Count
        ' the default phase's equipment list, with each type's horsepower and load factor
        Assert.Equal(CLng(P.Scalar("select count(*) from lkpEquipList where PhaseType='" & second & "'")), CLng(count - 1))
        ' Val of an empty cell gives 0, so a product above zero rules out a missing horsepower or
        ' load factor.
        Assert.All(grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow), Sub(r) Assert.True(Val(StartedProgram.Cell(r, "HorsePower").Value & "") * Val(StartedProgram.Cell(r, "LoadFactor").Value & "") > 0))
        StartedProgram.Cell(grid.Rows(grid.Rows.Add()), "OffRoadEquipmentType").Value = "Graders"
        gSubModule(Val(grid.Tag)).DirtyFieldList = "All"
        F.txtOffRoadEquipmentRemarks.Text = "One more grader" ' an added row is not the phase's default equipment
        ' Button63's click goes back a phase, saving the second phase with the added grader on the
        ' way.
        P.Run(Sub() F.Button63.PerformClick())
        Assert.Equal(first, gPhaseName)
        Assert.Equal(first, F.cbxPhaseNameOffRoadEquipment.Text)
        ' The grid holds only the rows of the phase it shows.
        Assert.DoesNotContain(grid.Rows.Cast(Of DataGridViewRow), Function(r) StartedProgram.Cell(r, "PhaseName").Value & "" = second)
        P.Run(Sub() F.Button62.PerformClick())
        Assert.Equal(count + 1, grid.Rows.Count)
        ' Back on the second phase, the grader is the last saved row, just before the new row.
        Assert.Equal(second, StartedProgram.Cell(grid.Rows(count - 1), "PhaseName").Value)
    End Sub

    <Fact>
    Public Sub DefaultPhasesHaveTheirDaysAndEndAfterTheyStart()
        Assert.True(P.Visit("ConstructionPhase"))
        ' The new row is excluded; the shipped defaults give exactly two phases.
        Dim rows As DataGridViewRow() = F.DataGridConstructionPhase.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToArray()
        Assert.Equal(2, rows.Length)
        For Each row As DataGridViewRow In rows
            Assert.True(Val(StartedProgram.Cell(row, "NumDays").Value & "") > 0)
            Assert.True(CDate(StartedProgram.Cell(row, "PhaseEndDate").Value) > CDate(StartedProgram.Cell(row, "PhaseStartDate").Value))
            Assert.DoesNotContain(row.Cells.Cast(Of DataGridViewCell), Function(c) c.Style.BackColor = System.Drawing.Color.Yellow)
        Next
        ' The phases do not overlap: the second starts after the first ends.
        Assert.True(CDate(StartedProgram.Cell(rows(1), "PhaseStartDate").Value) > CDate(StartedProgram.Cell(rows(0), "PhaseEndDate").Value))
    End Sub

    <Fact>
    Public Sub WorkerTripsFollowThePhaseEquipment()
        ' Both lambdas re-query on each call, using whatever gPhaseName holds at that moment.
        Dim workerTrips = Function() P.Scalar("select WorkerTripNumber from tblTripsAndVMT where PhaseName='" & gPhaseName & "'")
        Dim units = Function() CDbl(P.Scalar("select sum(OffRoadEquipmentUnitAmount) from tblOffRoadEquipment where PhaseName='" & gPhaseName & "'"))
        Assert.True(P.Visit("OffRoadEquipment"))
        ' Worker trips are 1.25 times the phase's total equipment units; for example, 8 units give
        ' 10 trips.
        Assert.Equal(1.25 * units(), CDbl(workerTrips()))
        Dim grid As DataGridView = F.DataGridOffRoadEquipment ' one more unit of the first equipment: the page's edit forces the phase's trips
        ' Appending an empty string lets Val read an empty cell as 0.
        Dim amount As Double = Val(StartedProgram.Cell(grid.Rows(0), "OffRoadEquipmentUnitAmount").Value & "") + 1
        grid.CurrentCell = StartedProgram.Cell(grid.Rows(0), "OffRoadEquipmentUnitAmount")
        grid.BeginEdit(True)
        grid.EditingControl.Text = CStr(amount)
        ' Moving to another cell commits the edited amount, which starts the recalculation of the
        ' phase's trips.
        P.Run(Sub() grid.CurrentCell = StartedProgram.Cell(grid.Rows(0), "UsageHours"))
        F.txtOffRoadEquipmentRemarks.Text = "One more unit"
        Assert.True(P.Visit("TripsAndVMT"))
        Assert.Equal(1.25 * units(), CDbl(workerTrips()))
        ' LineID ties the grid row to the same row in the table, proving the amount was saved.
        Assert.Equal(amount, Val(P.Scalar("select OffRoadEquipmentUnitAmount from tblOffRoadEquipment where LineID=" & StartedProgram.Cell(grid.Rows(0), "LineID").Value)))
    End Sub

    <Fact>
    Public Sub OperationalEquipmentTakesTheTypesHorsePowerAndLoadFactor()
        Assert.True(P.Visit("OperationalOffRoadEquipment"))
        Dim grid As DataGridView = F.DataGridOperationalOffRoadEquipment
        Dim row As DataGridViewRow = grid.Rows(grid.Rows.Add())
        Dim click As MethodInfo = GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' The click fills the new row's type list before the editor opens.
        P.Run(Sub() click.Invoke(grid, {New DataGridViewCellEventArgs(StartedProgram.Cell(row, "OperOffRoadEquipmentType").ColumnIndex, row.Index)}))
        grid.CurrentCell = StartedProgram.Cell(row, "OperOffRoadEquipmentType")
        grid.BeginEdit(True)
        Dim editor As ComboBox = grid.EditingControl
        editor.SelectedIndex = editor.FindStringExact("Forklifts")
        ' Leaving the type cell commits Forklifts, which fills horsepower, load factor and fuel
        ' from that type.
        P.Run(Sub() grid.CurrentCell = StartedProgram.Cell(row, "OperHoursPerDay"))
        Assert.Equal("90", StartedProgram.Cell(row, "OperHorsePower").Value & "")
        Assert.Equal("0.2", StartedProgram.Cell(row, "OperLoadFactor").Value & "")
        Assert.Equal("CNG", StartedProgram.Cell(row, "OperFuelType").Value & "")
    End Sub

    <Fact>
    Public Sub VehicleEmissionFactorsShowTheChosenSetAndGiveMobileEmissions()
        P.Run(Sub() datagridhandling.RecalcAllDefaults(True)) ' as Run Report does: the factors of the set chosen on Project Characteristics
        Assert.True(P.Visit("VehicleEF"))
        For i As Integer = 0 To 2 ' Annual, Summer, Winter
            P.Run(Sub() F.TabVehicleEF.SelectedIndex = i)
            ' "ASW"(i) is the i-th character, so 0, 1 and 2 give A, S and W. DataGrid is indexed
            ' from 1, one grid per tab, and the new row is subtracted from the count.
            Assert.Equal(CLng(P.Scalar("select count(*) from lkpEMFAC where Season='" & "ASW"(i) & "'")), CLng(gSubModule(13).DataGrid(i + 1).Rows.Count - 1))
        Next
        Dim summer As DataGridView = F.DataGridVehicleEFSummer ' a row added on the Summer tab is a summer row
        P.Run(Sub() F.TabVehicleEF.SelectedIndex = 1)
        Dim row As DataGridViewRow = summer.Rows(summer.Rows.Add())
        StartedProgram.Cell(row, "EmissionType").Value = "PM10_PMBW"
        StartedProgram.Cell(row, "LDA").Value = "0.013"
        gSubModule(Val(summer.Tag)).DirtyFieldList = "All"
        F.txtVehicleEFSummerRemarks.Text = "Brake wear"
        ' Switching to another tab and back saves the Summer grid and reloads it, so the Season
        ' value checked next was set by the program.
        P.Run(Sub() F.TabVehicleEF.SelectedIndex = 2)
        P.Run(Sub() F.TabVehicleEF.SelectedIndex = 1)
        Assert.Contains(summer.Rows.Cast(Of DataGridViewRow), Function(r) StartedProgram.Cell(r, "EmissionType").Value & "" = "PM10_PMBW" And StartedProgram.Cell(r, "Season").Value & "" = "S")
        ' Default on the Summer tab, No: the factor of the cell last entered is put back.
        Dim factor As DataGridViewCell = StartedProgram.Cell(summer.Rows(1), "LDA")
        Dim shipped As String = factor.Value & ""
        factor.Value = "0.5"
        ' Making this the current cell is what makes it the cell last entered for the default
        ' button.
        P.Run(Sub() summer.CurrentCell = factor)
        TestDatabase.Answer = Function(text, buttons) DialogResult.No
        Try
            ' Button7's click, answered No, puts back only the factor of that cell.
            P.Run(Sub() F.Button7.PerformClick())
        Finally
            TestDatabase.Answer = AddressOf TestDatabase.DefaultAnswer
        End Try
        Assert.Equal(shipped, factor.Value & "")

        ' the set's factors alone give every exhaust pollutant of ten houses' trips
        Try
            ' LineID 901 marks these rows, so the Finally block deletes exactly them even when an
            ' assert fails.
            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount) values (901, 'Residential', 'Single Family Housing', 10)")
            queries.RunQuery("insert into tblVehicleTrips (LineID, VehicleTripsLandUseSubType, WD_TR, ST_TR, SU_TR, HW_TL, HW_TTP, PR_TP) values (901, 'Single Family Housing', 9, 9, 8, 10, 100, 100)")
            ' Clearing the table first means the sums below count only this calculation.
            queries.RunQuery("delete from clcEmissionsDetail")
            ' Submodule 12's results are what the query below selects with SubModuleID=12.
            calcs.CalculateTable(gSubModule(12), "0")
            For Each pollutant In {"ROG", "TOG", "NOx", "CO", "SO2", "PM10_EX", "PM25_EX", "Pb", "CO2_BIO", "CO2_NBIO", "CO2", "CH4", "N2O"}
                ' Only annual, unmitigated rows are summed, and the pollutant name is passed as
                ' the failure message to show which one was zero.
                Assert.True(CDbl(P.Scalar("select sum(" & pollutant & ") from clcEmissionsDetail where SubModuleID=12 and Season='A' and MitigationFlag is null")) > 0, pollutant)
            Next
        Finally
            For Each table In {"tblLandUse", "tblVehicleTrips"}
                queries.RunQuery("delete from " & table & " where LineID=901")
            Next
            ' Clearing the table again leaves no results from this calculation for later tests.
            queries.RunQuery("delete from clcEmissionsDetail")
        End Try
    End Sub

    <Fact>
    Public Sub LandUseMitigationSavesItsProjectSetting()
        Assert.True(P.Visit("LandUseMitigation"))
        P.Run(Sub() F.cbxProjectSetting.SelectedValue = "Urban Center")
        Assert.True(P.Visit("CommuteMitigation"))
        ' Saving a project setting alone must raise no prompt.
        Assert.Empty(TestDatabase.Messages)
        Assert.Equal("Urban Center", P.Scalar("select ProjectSetting from tblLandUseMitigation"))
    End Sub

    <Fact>
    Public Sub ClearAllAndSelectAllPollutantsAreSaved()
        For Each selectAll As Boolean In {False, True}
            P.Run(Sub() F.Button156.PerformClick()) ' Undo: nothing else on the page is left to save
            ' Each button's effect is saved by leaving the page on the next line.
            If selectAll Then F.btnSelectAllPollutants.PerformClick() Else F.btnClearAllPollutants.PerformClick()
            Assert.True(P.Visit("LandUse"))
            ' The selector counts the rows that contradict the button: after Select All no row may
            ' be 0, and after Clear All no row may be 1.
            Assert.Equal(0L, CLng(P.Scalar("select count(*) from tblPollutants where PollutantSelection=" & If(selectAll, 0, 1))))
            Assert.True(P.Visit("ProjectCharacteristics"))
        Next
    End Sub

    <Fact>
    Public Sub CascadeDefaultsCarriesLandUsesIntoThePagesThatDependOnThem()
        ' A land use that the totals do not count yet cascades into them on leaving Land Use, and leaves the wind speed the user gave.
        queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LotAcreage) values (902, 'Residential', 'Apartments Low Rise', 10, 0.5)")
        ' Entering and leaving Land Use is what cascades the inserted row, LineID 902, into the
        ' totals.
        Assert.True(P.Visit("LandUse"))
        Assert.True(P.Visit("ProjectCharacteristics"))
        P.Enter(F.txtWindSpeed, "3.6")
        F.txtProjectCharacteristicsRemarks.Text = "Grid tests"
        Assert.True(P.Visit("LandUse"))
        Assert.True(P.Visit("ConstructionPhase"))
        ' The cascade keeps the wind speed the user entered instead of resetting it to a default.
        Assert.Equal(3.6, CDbl(P.Scalar("select WindSpeed from tblProjectCharacteristics")))
        Assert.True(P.Visit("LandUse"))
        Dim grid As DataGridView = F.DataGridLandUse
        For Each landUse As String() In {({"Residential", "Single Family Housing", "50"}), ({"Commercial", "General Office Building", "20"})}
            Dim row As DataGridViewRow = grid.Rows(grid.Rows.Add())
            StartedProgram.Cell(row, "LandUseType").Value = landUse(0)
            StartedProgram.Cell(row, "LandUseSubType").Value = landUse(1)
            StartedProgram.Cell(row, "LandUseUnitAmount").Value = landUse(2)
        Next
        F.CascadeDefaultsCheckbox.Checked = False
        ' Unchecking first ensures that checking raises CheckedChanged; checking marks the whole
        ' Land Use page dirty, as the asserts show.
        F.CascadeDefaultsCheckbox.Checked = True
        Assert.Equal("All", gSubModule(gMainSubmoduleOnPage).DirtyFieldList)
        Assert.Equal("tblLandUse", gSubModule(gMainSubmoduleOnPage).DataTableName)

        ' A row per land use with its sample defaults, none of them overridden, so the page saves without a remark.
        Assert.True(P.Visit("Water"))
        Dim water As DataGridView = F.DataGridWater
        ' Single throws unless exactly one water row has the given subtype.
        Dim indoor As Func(Of String, Object) = Function(subType) StartedProgram.Cell(water.Rows.Cast(Of DataGridViewRow).Single(Function(r) StartedProgram.Cell(r, "WaterLandUseSubType").Value & "" = subType), "IndoorWaterUseRate").Value
        ' For example, 50 houses at 60,000 each give 3,000,000; the 20-unit office row gives
        ' 3,400,000.
        Assert.Equal("3000000", indoor("Single Family Housing"))
        Assert.Equal("3400000", indoor("General Office Building"))
        F.txtWaterRemarks.Text = ""
        ' The page is marked changed with blank remarks; since no value is overridden, leaving
        ' must raise no prompt.
        gSubModule(Val(water.Tag)).DirtyFieldList = "All"
        Assert.True(P.Visit("LandUse"))
        Assert.Empty(TestDatabase.Messages)
        Dim house As Func(Of String, DataGridViewCell) = Function(field) StartedProgram.Cell(grid.Rows.Cast(Of DataGridViewRow).First(Function(r) StartedProgram.Cell(r, "LandUseSubType").Value & "" = "Single Family Housing"), field)
        ' The 50 houses are given 12.5 acres, which is 0.25 acre per unit.
        Assert.Equal("12.5", house("LotAcreage").Value)

        ' A new size reaches the water use with the box checked, and not without it.
        For Each cascade As Boolean In {True, False}
            F.CascadeDefaultsCheckbox.Checked = cascade
            grid.CurrentCell = house("LandUseUnitAmount")
            grid.BeginEdit(True)
            grid.EditingControl.Text = If(cascade, "60", "70")
            P.Run(Sub() grid.CurrentCell = house("LandUseType"))
            Assert.True(P.Visit("Water"))
            Assert.Equal("3600000", indoor("Single Family Housing"))
            Assert.True(P.Visit("LandUse"))
            Assert.Equal(System.Drawing.Color.White, F.txtTotalLotAcreage.BackColor) ' a total of the land uses is its default
        Next
        F.CascadeDefaultsCheckbox.Checked = True ' as the other tests find it
        Assert.True(P.Visit("ProjectCharacteristics"))
        ' The wind speed goes back to 2.2, the default the first grid test expects.
        P.Enter(F.txtWindSpeed, "2.2")
    End Sub
End Class
