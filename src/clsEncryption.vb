Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Public Class clsEncryption
    
    ''' <summary>
    ''' Each lookup table whose name starts with "lkp" and that has a "PK_" index gets one SELECT of
    ''' all its columns, ordered by its key columns, and the combined dump is signed. The query
    ''' returns one row per key column, in key-column order.
    ''' </summary>
    Friend Function EncryptDefaultData() As String
        Dim TableInfo() As String
        Dim SecurityInfoString As String
        Dim TextToEncrypt As New StringBuilder
        Dim DefaultDataTable As New DataTable
        Dim ReturnTable As New DataTable
        Dim i As Long
        Dim Value As New UnicodeEncoding
        Dim s As String = "select t.table_name,i.column_name from information_schema.tables as t left join information_schema.indexes as i on t.table_name=i.table_name " & _
            "where substring(coalesce(index_name,''),1,3)='PK_' and substring(t.table_name,1,3)='lkp' order by t.table_name,ordinal_position"


        queries.RunQuery(s, DefaultDataTable)
        Dim SaveTable As String = ""
        i = 0
        ' QueryList and TableInfo start at index 1: slot 0 stays empty, and the later loop starts
        ' at 1. With no matching rows, UBound is 0 and nothing is queried.
        Dim QueryList(i) As String

        For Each row As DataRow In DefaultDataTable.Rows
            If row.Item("column_name") & "" = "" Then
                MsgBox("error")

            End If
            ' For a table lkpA keyed on (Id, Code), the first row builds "select
            ' [Id],[Name],[Code] from lkpA order by [Id]". The second row then appends ",[Code]",
            ' which extends the ORDER BY to "[Id],[Code]".
            If SaveTable <> row.Item("table_name") Then
                i += 1
                ReDim Preserve QueryList(i)
                ReDim Preserve TableInfo(i)
                SaveTable = row.Item("table_name")
                TableInfo(i) = row.Item("table_name")
                s = "select column_name from information_schema.columns where table_name='" & TableInfo(i) & "' order by ordinal_position"
                queries.RunQuery(s, ReturnTable)
                For Each ColumnRow As DataRow In ReturnTable.Rows

                    QueryList(i) &= ",[" & ColumnRow("column_name") & "]"
                Next
                ' Mid(...,2) drops the leading comma left by the column loop.
                QueryList(i) = "select " & Mid(QueryList(i), 2) & " from " & TableInfo(i) & " order by [" & row.Item("column_name") & "]"
            Else
                QueryList(i) &= ",[" & row.Item("column_name") & "]"
            End If
        Next

        For i = 1 To UBound(QueryList)

            queries.RunQuery(QueryList(i), DefaultDataTable)
            ' The dump writes the table name on its own line, then one line per row, with each
            ' value prefixed by ";".
            TextToEncrypt.AppendLine(TableInfo(i))

            For Each row As DataRow In DefaultDataTable.Rows
                For j As Integer = 1 To DefaultDataTable.Columns.Count
                    TextToEncrypt.Append(";" & row.Item(j - 1))

                Next
                TextToEncrypt.AppendLine()
            Next
        Next

        WriteSecurityInfo(TextToEncrypt, SecurityInfoString)
        Return SecurityInfoString
    End Function
    ''' <summary>
    ''' Returns True only if the whole file is read, signed and written to filename.sec without an
    ''' exception. Any failure is swallowed and returns False.
    ''' </summary>
    Friend Function EncryptFile(ByVal filename As String) As Boolean
        Dim TextToEncrypt As New StringBuilder
        Dim Value As New UnicodeEncoding
        Dim results() As Byte
        Dim SecurityInfoString As String
        EncryptFile = False
        Try
            Using input As New FileStream(filename, FileMode.Open), sec As New FileStream(filename & ".sec", FileMode.Create)

                ReDim results(input.Length - 1)
                input.Read(results, 0, input.Length)
                input.Close()
                ' The file bytes are decoded as UTF-16 before hashing, and CheckFile decodes them
                ' the same way, so both sides hash identical text.
                TextToEncrypt.Append(Value.GetString(results, 0, results.Length))

                WriteSecurityInfo(TextToEncrypt, SecurityInfoString)

                results = Value.GetBytes(SecurityInfoString)
                sec.Write(results, 0, results.Length)
                sec.Close()
            End Using

            EncryptFile = True
        Catch
        End Try
        
    End Function
    Friend Function CheckFile(ByVal filename As String) As Boolean
        Dim TextToEncrypt As New StringBuilder
        Dim Value As New UnicodeEncoding
        Dim results() As Byte
        Dim SecurityInfoString As String
        CheckFile = False
        Try
            ' Opening filename.sec fails if it is missing, which makes CheckFile return False
            ' through the empty Catch.
            Using input As New FileStream(filename, FileMode.Open), sec As New FileStream(filename & ".sec", FileMode.Open)
                ReDim results(input.Length - 1)
                input.Read(results, 0, input.Length)
                input.Close()
                TextToEncrypt.Append(Value.GetString(results, 0, results.Length))


                ReDim results(sec.Length - 1)
                sec.Read(results, 0, sec.Length)
                sec.Close()
            End Using

            SecurityInfoString = Value.GetString(results, 0, results.Length)
            CheckFile = SecFileIsValid(TextToEncrypt, SecurityInfoString)
        Catch
        End Try
    End Function
    ''' <summary>
    ''' A new DSACryptoServiceProvider generates a fresh key pair on each call. The output is the
    ''' 40-byte signature decoded as 20 UTF-16 chars, followed by the public key XML, so a verifier
    ''' needs nothing else.
    ''' </summary>
    Friend Function WriteSecurityInfo(ByVal TextToEncrypt As StringBuilder, ByRef SecurityInfoString As String) As Boolean
        Dim Dsa As New DSACryptoServiceProvider
        Dim Value As New UnicodeEncoding
        Dim RetData, Signature As Byte()
        Dim TempString As String
        WriteSecurityInfo = False

        SecurityInfoString = ""
        Try
            RetData = SHA256HashFile(TextToEncrypt)
            ' The SHA-256 digest is cut to 20 bytes because the formatter is set to "SHA1", which
            ' takes a 20-byte hash.
            ReDim Preserve RetData(19)

            ' DSA signatures are randomized, so re-signing gives new bytes. The loop repeats until
            ' the bytes decode to UTF-16 with no U+FFFD replacement char, which means the 20 chars
            ' turn back into the same 40 bytes when read.
            Do
                ' ExportParameters(True) includes the private key that signing needs.
                Signature = DSASignHash(RetData, Dsa.ExportParameters(True), "SHA1")
                ReDim Preserve Signature(39)
            Loop While Value.GetString(Signature, 0, Signature.Length).Contains(ChrW(&HFFFD))
            SecurityInfoString = Value.GetString(Signature, 0, Signature.Length) & Dsa.ToXmlString(False)
            WriteSecurityInfo = True
        Catch ex As System.Exception
            MsgBox(ex.Message.ToString)
        End Try

        Dsa.Clear()
    End Function
    Friend Function SecFileIsValid(ByVal TextToEncrypt As StringBuilder, ByVal SecurityInfoString As String) As Boolean
        Dim Dsa As New DSACryptoServiceProvider
        Dim Value As New UnicodeEncoding
        Dim CalcHash As Byte()
        Dim SignedHash(39) As Byte
        SecFileIsValid = False
        Try
            ' Chars 1–20 encode back to the 40 signature bytes, and everything after them is the
            ' key XML (Mid$ is 1-based, so 21 is the first char after them).
            SignedHash = Value.GetBytes(CType(SecurityInfoString, Char()), 0, 20)
            Dsa.FromXmlString(Mid$(SecurityInfoString, 21))
            CalcHash = SHA256HashFile(TextToEncrypt)
            ' Truncated the same way as in WriteSecurityInfo so the hashes match.
            ReDim Preserve CalcHash(19)

            ' Only the public parameters are needed to verify.
            SecFileIsValid = DSAVerifyHash(CalcHash, SignedHash, Dsa.ExportParameters(False), "SHA1")
        Catch ex As System.Exception
            MsgBox(ex.Message.ToString)
        End Try
        Dsa.Clear()
    End Function
    Friend Function SHA256HashFile(ByVal TextToEncrypt As StringBuilder) As Byte()

        Dim CalcHash As SHA256Managed
        Dim HashThis As Byte()
        Dim value As UTF8Encoding
        CalcHash = New SHA256Managed
        value = New UTF8Encoding
        ' Hashes the UTF-8 bytes of the text, so the same string always yields the same 32-byte
        ' digest.
        HashThis = value.GetBytes(TextToEncrypt.ToString)

        Return CalcHash.ComputeHash(HashThis)
    End Function
    Friend Function DSASignHash(ByVal HashToSign() As Byte, ByVal DSAKeyInfo As DSAParameters, ByVal HashAlg As String) As Byte()
        Dim SignatureFormatter As DSASignatureFormatter
        Dim Dsa As DSACryptoServiceProvider
        Dsa = New DSACryptoServiceProvider
        Dsa.ImportParameters(DSAKeyInfo)
        SignatureFormatter = New DSASignatureFormatter(Dsa)
        ' The algorithm name fixes the hash length the formatter accepts, so callers must pass a
        ' hash of matching size.
        SignatureFormatter.SetHashAlgorithm(HashAlg)
        Return SignatureFormatter.CreateSignature(HashToSign)
    End Function
    Friend Function DSAVerifyHash(ByVal HashValue() As Byte, ByVal SignedHashValue() As Byte, ByVal DSAKeyInfo As DSAParameters, ByVal HashAlg As String) As Boolean
        Dim Deformatter As DSASignatureDeformatter
        Dim Dsa As DSACryptoServiceProvider
        Dsa = New DSACryptoServiceProvider
        Dsa.ImportParameters(DSAKeyInfo)
        Deformatter = New DSASignatureDeformatter(Dsa)
        ' Verification uses the same algorithm name as signing, and the hash must be truncated the
        ' same way, or VerifySignature returns False.
        Deformatter.SetHashAlgorithm(HashAlg)
        Return Deformatter.VerifySignature(HashValue, SignedHashValue)
    End Function
End Class
