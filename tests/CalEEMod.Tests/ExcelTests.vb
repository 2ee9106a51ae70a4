Public Class ExcelTests

    ' Runs action, closing each message box it opens (a Mono MessageBoxForm); returns their texts.
    Private Shared Function Answering(ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           If box.Modal Then
                                               shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box)))
                                               box.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub GetExcelTablesShowsTheProviderErrorForAFileThatIsNoWorkbook()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xls")
        IO.File.WriteAllText(file, "Name" & vbTab & "Acres" & vbLf & "a" & vbTab & "1" & vbLf)
        Dim names() As String = Nothing, tables() As DataTable = Nothing, result As Boolean = True
        Dim shown = Answering(Sub() result = New clsExcelFileHandling().GetExcelTables(file, "", names, tables))
        IO.File.Delete(file)
        Assert.False(result)
        Assert.Equal(1, shown.Count)
        Assert.Contains("not in the expected format", shown(0))
    End Sub
End Class
