Imports System.IO

''' <summary>Moving from one top-level page to another, and Import on the page reached that way.</summary>
Public Class NavigationTests
    Implements IClassFixture(Of StartedProgram)
    Private ReadOnly P As StartedProgram
    Private ReadOnly F As frmMain

    ''' <summary>
    ''' xUnit builds the class anew for each test, so every test starts on Project Characteristics
    ''' in the one started program the fixture shares.
    ''' </summary>
    Public Sub New(program As StartedProgram)
        P = program
        F = program.Main
        P.Visit("ProjectCharacteristics")
    End Sub

    <Fact>
    Public Sub AnotherTopLevelTabSavesThePageLeftAndLoadsThePageReached()
        ' tblWater is reset to one known row, so the grid loaded on reaching Water must show 1234.
        queries.RunQuery("delete from tblWater", Nothing)
        queries.RunQuery("insert into tblWater (LineID, IndoorWaterUseRate) values (1, 1234)", Nothing)
        P.Enter(F.txtProjectName, "Saved on leaving")
        ' Only the tab change, with no save clicked, stores the typed project name.
        P.Run(Sub() F.Tab.SelectedTab = F.ModuleWater)
        Assert.Equal("Saved on leaving", P.Scalar("select ProjectName from tblProjectCharacteristics"))
        Assert.Equal("1234", StartedProgram.Cell(F.DataGridWater.Rows(0), "IndoorWaterUseRate").Value & "")
    End Sub

    <Fact>
    Public Sub ImportFillsTheTableOfThePageShownAndNoOther()
        Dim csv As String = Path.Combine(gDataDirectory, "water.csv")
        ' A header line naming the column and one value line, which become the single new tblWater
        ' row.
        File.WriteAllLines(csv, {"IndoorWaterUseRate", "777"})
        P.Run(Sub() F.Tab.SelectedTab = F.ModuleWater)
        ' Counted before the import, so that any change to another page's table shows as a
        ' different count.
        Dim others As Object = P.Scalar("select count(*) from tblProjectCharacteristics")
        TestDatabase.Answering(csv, Function()
                                        F.Button110.PerformClick() ' Import csv; OK to its question
                                        Return True
                                    End Function)
        Assert.Equal(777.0, CDbl(P.Scalar("select IndoorWaterUseRate from tblWater")))
        Assert.Equal(others, P.Scalar("select count(*) from tblProjectCharacteristics"))
        Assert.Equal("777", StartedProgram.Cell(F.DataGridWater.Rows(0), "IndoorWaterUseRate").Value & "")
    End Sub

    <Fact>
    Public Sub ImportFromAProjectWorkbookBringsThePagesRemarks()
        P.Run(Sub() F.Tab.SelectedTab = F.ModuleWater)
        queries.RunQuery("insert into tblRemarks (SubModuleID, Remarks) values (21, 'Water of the saved project')", Nothing)
        Dim workbook As String = Path.Combine(gDataDirectory, "project with remarks.xls")
        Assert.True(xl.PutAllTablesIntoExcel(workbook))
        ' Deleted after the workbook is written, so the remark found after the import can only
        ' have come from the file.
        queries.RunQuery("delete from tblRemarks", Nothing)
        TestDatabase.Answering(workbook, Function()
                                             F.Button110.PerformClick()
                                             Return True
                                         End Function)
        Assert.Equal("Water of the saved project", P.Scalar("select Remarks from tblRemarks where SubModuleID=21"))
    End Sub
End Class
