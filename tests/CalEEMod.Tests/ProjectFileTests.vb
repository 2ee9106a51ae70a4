Imports System.IO

''' <summary>Home menu: Save as, Open and New on the started program.</summary>
Public Class ProjectFileTests
    Implements IClassFixture(Of StartedProgram)
    Private ReadOnly P As StartedProgram
    Private ReadOnly F As frmMain

    Public Sub New(program As StartedProgram)
        P = program
        F = program.Main
        P.Visit("ProjectCharacteristics")
    End Sub

    <Fact>
    Public Sub AProjectSavedAndOpenedAgainHasTheSameRows()
        P.Run(Sub() ' a location and a climate zone, as a saved project has them
                  F.cbxLocationScope.SelectedIndex = 0
                  F.cbxEMFAC_ID.SelectedIndex = 0
                  F.cbxClimateZone.SelectedIndex = 0
              End Sub)
        P.Enter(F.txtProjectName, "Saved project")
        queries.RunQuery("insert into tblWater (LineID, IndoorWaterUseRate, OutdoorWaterUseRate, SepticTankPercent, AerobicPercent, AnaerobicandFacultativeLagoonsPercent, AnaDigestCombDigestGasPercent, AnaDigestCogenCombDigestGasPercent) values (1, 1234, 0, 0, 100, 0, 0, 0)", Nothing)
        Dim file As String = Path.Combine(gDataDirectory, "project.xls")
        Click(F.SaveAsToolStripMenuItem, file)
        Assert.Contains("File was saved successfully.", TestDatabase.Messages)
        Dim saved As String() = AllRows()
        ' Yes: go on past the blank-line warning that the default Consumer Products row gives.
        TestDatabase.Answer = Function(text, buttons) If(buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
        Try
            Click(F.OpenProjectToolStripMenuItem, file)
        Finally
            TestDatabase.Answer = AddressOf TestDatabase.DefaultAnswer
        End Try
        Assert.Equal(saved, AllRows())
        Assert.Equal("Saved project", F.txtProjectName.Text)
        ' A file that is no workbook: GetExcelTables shows the provider's error, and nothing is loaded.
        IO.File.WriteAllText(file, "ProjectName" & vbTab & "Saved project")
        Click(F.OpenProjectToolStripMenuItem, file)
        Assert.Equal(2, TestDatabase.Messages.Count) ' the Open prompt, then the error; no missing-table warnings
        Assert.Equal(0L, CLng(P.Scalar("select count(*) from tblWater")))
        Assert.Equal("", F.txtProjectName.Text)
    End Sub

    <Fact>
    Public Sub NewLeavesNoRowsFromTheOldProject()
        P.Enter(F.txtProjectName, "Old project")
        Assert.True(P.Visit("LandUse"))
        queries.RunQuery("insert into tblWater (LineID, IndoorWaterUseRate) values (1, 1234)", Nothing)
        Click(F.NewProjectToolStripMenuItem, Nothing)
        Assert.Equal(0L, CLng(P.Scalar("select count(*) from tblWater")))
        Assert.Equal(0L, CLng(P.Scalar("select count(*) from tblProjectCharacteristics where ProjectName='Old project'")))
        Assert.Equal("", F.txtProjectName.Text)
    End Sub

    <Fact>
    Public Sub CancellingTheFileDialogLeavesTheProgramAsItWas()
        ' Open, then Cancel in its file dialog: the program is out of import mode again.
        Click(F.OpenProjectToolStripMenuItem, Nothing)
        Assert.False(gImportingDataFromFile)
        ' Closing an unnamed project: Yes to saving it, then Cancel in the file dialog keeps the program open.
        gProjectFileName = ""
        TestDatabase.Answer = Function(text, buttons) If(buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
        Try
            TestDatabase.Answering(Of Boolean)(Nothing, Function()
                                                            F.Close()
                                                            Return True
                                                        End Function)
        Finally
            TestDatabase.Answer = AddressOf TestDatabase.DefaultAnswer
        End Try
        Assert.False(F.IsDisposed)
    End Sub

    ''' <summary>Clicks a Home menu item, answering OK to its questions and fileName to its file dialog.</summary>
    Private Sub Click(item As ToolStripMenuItem, fileName As String)
        TestDatabase.Answering(fileName, Function()
                                             item.PerformClick()
                                             Return True
                                         End Function)
    End Sub

    ''' <summary>Every row of every submodule table and of tblRemarks, as text, sorted.</summary>
    Private Function AllRows() As String()
        Dim rows As New List(Of String)
        For Each name As String In gSubModule.Skip(1).Select(Function(s) s.DataTableName).Concat({"tblRemarks"})
            Dim table As New DataTable
            queries.RunQuery("select * from " & name, table)
            If table.Columns.Contains("LineID") Then table.Columns.Remove("LineID") ' numbered afresh on opening
            rows.AddRange(table.Rows.Cast(Of DataRow).Select(Function(r) name & ": " & String.Join("|", r.ItemArray)))
        Next
        rows.Sort() ' saved in each table's sort order, which need not be the order the rows were made in
        Return rows.ToArray()
    End Function
End Class
