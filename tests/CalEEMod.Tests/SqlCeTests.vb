Imports System.Data.SqlServerCe

' The program's SQL through queries.RunQuery on a real database file (the SQLite-backed stand-in).
Public Class SqlCeTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh folder per instance; xUnit makes one instance per test, so each test gets its own
    ''' empty database file.
    ''' </summary>
    Private ReadOnly dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "sqlce" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        IO.Directory.CreateDirectory(dir)
        conn.Close() ' a class run before may have left the program connected to the shared database
        ' Makes |DataDirectory| in the connection string below resolve to that folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        conn.ConnectionString = "Data Source=|DataDirectory|\CalEEMod.sdf"
        Dim engine As New SqlCeEngine With {.LocalConnectionString = conn.ConnectionString}
        engine.CreateDatabase()
        conn.Open()
        queries = New clsQueries
        reports = New clsReporting
        ' tblConstructionPhase as GetCreateTableQueryString writes it from field definitions
        Dim defs = {"", "LineID int", "PhaseName nvarchar(50)", "PhaseStartDate datetime", "PhaseEndDate datetime", "NumDaysWeek int", "NumDaysPhase float", "Mitigated bit"}
        ' Slot 0 stays empty while the loop fills 1 to 7; LineID is the primary key, and LineID
        ' and Mitigated are the only columns that disallow nulls.
        Dim f(7) As udtFieldDef
        For i = 1 To 7
            f(i) = New udtFieldDef With {.fieldname = defs(i).Split(" "c)(0), .fielddatatype = defs(i).Split(" "c)(1), .allownull = i > 1 And i < 7, .primarykey = i = 1}
        Next
        f(7).defaultvalue = "0"
        Run(queries.GetCreateTableQueryString("tblConstructionPhase", f))
        ' Dates in two different text forms, a quoted number and 'True' for a bit: the test reads
        ' them back as a DateTime, a number and a Boolean.
        Run("insert into tblConstructionPhase (LineID,PhaseName,PhaseStartDate,PhaseEndDate,NumDaysWeek,NumDaysPhase,Mitigated) values (1,'Grading','2020/01/15','1/21/2020 12:00:00 AM',5,'5','True')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        conn.Close()
        IO.Directory.Delete(dir, True)
    End Sub

    Private Shared Function Run(sql As String) As DataTable
        Dim t As New DataTable
        ' Only a select fills the table; other statements run without one and return an empty
        ' table.
        If sql.TrimStart().StartsWith("select", StringComparison.OrdinalIgnoreCase) Then queries.RunQuery(sql, t) Else queries.RunQuery(sql)
        Return t
    End Function

    <Fact>
    Public Sub PhaseWorkingDaysEndDateAndTypesReadBack()
        ' 15 January 2020 is a Wednesday; counting Wednesday, Thursday, Friday, Monday and Tuesday
        ' gives 5 working days, ending on Tuesday 21 January.
        Dim r = Run("select PhaseStartDate, Mitigated, " & WeekdaySensitiveNumDaysCalcString & " as NumDays, " &
                    WeekdaySensitiveEndDateCalcString & " as PhaseEndDate from tblConstructionPhase").Rows(0)
        Assert.Equal(New DateTime(2020, 1, 15), r("PhaseStartDate"))
        Assert.Equal(True, r("Mitigated"))
        Assert.Equal(5, CInt(r("NumDays")))  ' Wednesday to the next Tuesday, 5 days a week
        Assert.Equal(New DateTime(2020, 1, 21), r("PhaseEndDate"))
    End Sub

    <Fact>
    Public Sub ClearAllReportTablesEmptiesOnlyRptTables()
        ' A report table with one row copied from the phase table, so both tables hold a row
        ' before clearing.
        Run("create table rptDemolition (PhaseName nvarchar(50) NULL)")
        Run("insert into rptDemolition (PhaseName) select PhaseName from tblConstructionPhase")
        reports.ClearAllReportTables()
        Assert.Equal(0, Run("select * from rptDemolition").Rows.Count)
        Assert.Equal(1, Run("select * from tblConstructionPhase").Rows.Count)
    End Sub
End Class
