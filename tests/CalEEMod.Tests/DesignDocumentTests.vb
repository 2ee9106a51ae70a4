Imports System.IO
Imports NPOI.HSSF.UserModel

Public Class DesignDocumentTests

    <Fact>
    Public Sub ShippedWorkbookBuildsTheDatabase()
        ' TestDatabase.Open comes before InitializeGlobals, and both come before the first query,
        ' which reads through the shared queries object.
        TestDatabase.Open()
        InitializeGlobals()
        Dim success As New DataTable
        queries.RunQuery("select Success from sysSuccessfullyCreated", success)
        ' Rows(0) throws on an empty table, so a build that never wrote its success row fails here
        ' and does not pass silently.
        Assert.Equal(1, CInt(success.Rows(0)("Success")))
        ' An upper bound of 34, with IDs checked from index 1, means slot 0 is unused and slot i
        ' holds submodule i; that is why other tests can index gSubModule(12) or gSubModule(13) by
        ' ID.
        Assert.Equal(34, UBound(gSubModule))
        For i As Integer = 1 To 34
            Assert.Equal(CLng(i), gSubModule(i).SubModuleID)
        Next
        ' Only the completion notice may appear, so any warning raised during the shared build
        ' fails this test.
        Assert.Equal(New String() {"Import Complete"}, TestDatabase.SharedBuildMessages)
    End Sub

    <Fact>
    Public Sub SheetWithoutATableGivesTheWarningAndStopsTheImport()
        Dim folder As String = TestDatabase.NewDataFolder()
        Dim workbook As String = Path.Combine(folder, "WithExtraSheet.xls")
        Dim book As HSSFWorkbook
        ' The shipped workbook is read into memory and its stream closed before the altered copy
        ' is written to a separate file.
        Using input As New FileStream(TestDatabase.ShippedWorkbook, FileMode.Open, FileAccess.Read)
            book = New HSSFWorkbook(input)
        End Using
        ' A sheet named like a lookup table, with a header row and one data row, that the database
        ' defines no table for.
        Dim sheet = book.CreateSheet("lkpNotDefined")
        sheet.CreateRow(0).CreateCell(0).SetCellValue("SomeColumn")
        sheet.CreateRow(1).CreateCell(0).SetCellValue("x")
        Using output As New FileStream(workbook, FileMode.Create)
            book.Write(output)
        End Using
        Dim warning As String = "Warning: Could not find a place for column SomeColumn in table lkpNotDefined.  Hit Cancel to abort."
        ' Only that exact warning gets Cancel and every other prompt gets OK, so the import can
        ' stop only at the added sheet.
        TestDatabase.Answer = Function(text, buttons) If(text = warning, DialogResult.Cancel, DialogResult.OK)
        Try
            Assert.False(TestDatabase.Build(workbook, folder))
        Finally
            ' The default answer is restored in Finally, so a failed assert cannot leave Cancel in
            ' place for later tests.
            TestDatabase.Answer = AddressOf TestDatabase.DefaultAnswer
        End Try
        Assert.Equal(New String() {warning}, TestDatabase.Messages.ToArray())
        ' A paving sheet is skipped, and the import goes on to the next sheet.
        Assert.True(filehandling.FillDBTableFromDataTable(New udtSubModuleInfo, "tblPaving", New DataTable))
    End Sub
End Class
