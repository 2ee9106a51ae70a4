''' <summary>
''' Checks Help on the current page against a fake reader: a shell script, registered as the
''' reader's install path, writes the arguments it is started with to a file beside itself. The test
''' gives two submodules help pages, focuses a cell of the woodstoves grid, and presses Help first
''' on a grid screen and then on Reporting. RunHelp clicks the menu item, waits for the argument
''' file and returns its text. The registry key, the temporary folder and the focused cell are
''' undone at the end whatever the outcome.
''' </summary>
Public Class HelpTests

    ' Help on the current page runs the registered reader on the help file at the page of the screen shown:
    ' the focused grid's submodule on a grid screen, page 31 on Reporting.
    <Fact>
    Public Sub HelpOpensThePageOfTheScreenShown()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "reader" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        ' $0 is the script's own path, so each run writes its arguments, ending in a newline, to
        ' acrord32.args in the same folder.
        IO.File.WriteAllText(dir & "/acrord32", "#!/bin/sh" & vbLf & "echo ""$@"" > ""$0.args""" & vbLf)
        Process.Start("chmod", "+x " & dir & "/acrord32").WaitForExit()
        Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Adobe\Acrobat Reader\999.0\InstallPath")
            key.SetValue("", dir)
        End Using
        Try
            ' Index 0 stays empty; entries 1 and 2 give the woodstoves grid page 15, the page the
            ' first assertion expects.
            ReDim gSubModule(2)
            gSubModule(1).DataTableName = "tblWoodstoves" : gSubModule(1).HelpFilePageNumber = 15
            gSubModule(2).DataTableName = "tblFireplaces" : gSubModule(2).HelpFilePageNumber = 16
            gActiveSubModules = New Long() {0, 1, 2}
            Dim f As New frmMain
            f.DataGridWoodstoves.Columns.Add("c", "c")
            gLastCellFocus = f.DataGridWoodstoves.Rows(0).Cells(0)
            f.Tab.SelectedTab = f.ModuleArea
            Assert.Equal("/n /A page=15&pagemode=bookmarks " & gDataDirectory & "\HelpFileCalEEMod.pdf", RunHelp(f, dir))
            f.Tab.SelectedTab = f.ModuleReporting
            Assert.Equal("/n /A page=31&pagemode=bookmarks " & gDataDirectory & "\HelpFileCalEEMod.pdf", RunHelp(f, dir))
        Finally
            gLastCellFocus = Nothing
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\Adobe\Acrobat Reader\999.0")
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    Private Function RunHelp(ByVal f As frmMain, ByVal dir As String) As String
        ' Removed first so that a file left by the previous call is never taken for this one.
        IO.File.Delete(dir & "/acrord32.args")
        ' Answers the program's message if it comes, so a failure cannot wait for ever.
        Dim answer As New Timer With {.Interval = 5000}
        AddHandler answer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        open.Close()
                                    Next
                                End Sub
        answer.Start()
        f.HelpOnTheCurrentPageToolStripMenuItem.PerformClick()
        answer.Stop()
        ' Polls up to 100 times at 100 ms; the trailing newline from echo shows the file is
        ' complete.
        For i As Integer = 1 To 100
            If IO.File.Exists(dir & "/acrord32.args") AndAlso IO.File.ReadAllText(dir & "/acrord32.args").EndsWith(vbLf) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return If(IO.File.Exists(dir & "/acrord32.args"), IO.File.ReadAllText(dir & "/acrord32.args").TrimEnd(), "(no reader run)")
    End Function
End Class
