' Stand-in for the PDF reader that Help on the current page runs (Adobe Reader's acrord32, found through
' HKCU\Software\Adobe\Acrobat Reader\<version>\InstallPath). It shows the file and the page it was asked for.
' "acrord32 /register" records its own folder under that key, as installing the reader would.
Module PdfReader

    Sub Main(ByVal args() As String)
        Dim file As String = ""
        Dim page As String = "1"
        Dim i As Integer
        If args.Length = 1 AndAlso args(0) = "/register" Then
            Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Adobe\Acrobat Reader\11.0\InstallPath").SetValue("", Application.StartupPath)
            Exit Sub
        End If
        ' Arguments as the reader takes them: /n, /A "page=N&...", then the file last.
        For i = 0 To args.Length - 2
            If args(i) = "/A" Then
                For Each part As String In args(i + 1).Split("&"c)
                    If part.StartsWith("page=") Then page = part.Substring(5)
                Next
            End If
        Next
        If args.Length > 0 Then file = args(args.Length - 1)
        Dim form As New Form With {.Text = "PDF reader (stand-in)", .Width = 700, .Height = 160}
        form.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "File: " & file & vbCrLf & "Page: " & page & IIf(IO.File.Exists(file), "", vbCrLf & "The file cannot be found.")})
        Application.Run(form)
    End Sub

End Module
