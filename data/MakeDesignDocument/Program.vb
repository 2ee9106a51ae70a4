' Writes the design-document workbook data\DesignDocument.xls from its readable source, the
' files data\DesignDocument\<SheetName>.tsv: one sheet per file, sheets in file-name order, the
' first line the column names, tab-separated. A value that reads as a number becomes a numeric
' cell, an empty value a blank cell, anything else a text cell. After editing a .tsv, run from
' the repository root (the argument, the data folder, defaults to "data"):
'   dotnet build data/MakeDesignDocument && mono data/MakeDesignDocument/bin/Debug/net48/MakeDesignDocument.exe
Imports System.Globalization
Imports NPOI.HSSF.UserModel

Module Program
    Function Main(args As String()) As Integer
        Dim dataDir As String = If(args.Length > 0, args(0), "data")
        Dim book As New HSSFWorkbook()
        Dim files As String() = Directory.GetFiles(Path.Combine(dataDir, "DesignDocument"), "*.tsv")
        Array.Sort(files, StringComparer.OrdinalIgnoreCase)
        For Each file As String In files
            Dim sheet = book.CreateSheet(Path.GetFileNameWithoutExtension(file))
            Dim lines As String() = IO.File.ReadAllLines(file)
            For r As Integer = 0 To lines.Length - 1
                Dim row = sheet.CreateRow(r)
                Dim values As String() = lines(r).Split(ControlChars.Tab)
                For c As Integer = 0 To values.Length - 1
                    Dim number As Double
                    If values(c) = "" Then
                        row.CreateCell(c)
                    ElseIf r > 0 AndAlso Double.TryParse(values(c), NumberStyles.Float, CultureInfo.InvariantCulture, number) Then
                        row.CreateCell(c).SetCellValue(number)
                    Else
                        row.CreateCell(c).SetCellValue(values(c))
                    End If
                Next
            Next
        Next
        Using output As New FileStream(Path.Combine(dataDir, "DesignDocument.xls"), FileMode.Create)
            book.Write(output)
        End Using
        Console.WriteLine("Wrote " & Path.Combine(dataDir, "DesignDocument.xls") & " (" & files.Length & " sheets)")
        Return 0
    End Function
End Module
