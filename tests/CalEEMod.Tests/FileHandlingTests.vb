''' <summary>
''' Checks that clsFileHandling.ProcessLine splits a line on tabs, or on commas when the line has
''' none, strips the surrounding quotes and turns doubled quotes into one. It also checks that
''' signing the default data returns the key's XML after its first 20 characters.
''' </summary>
Public Class FileHandlingTests

    <Fact>
    Public Sub ProcessLineSplitsOnTabsAndUnquotesFields()
        Dim fields() As String = Nothing
        ' Example: 1, TAB, "a""b", TAB, c gives three fields, 1, a"b and c; the doubled quote
        ' inside the quoted field becomes a single quote.
        Assert.True(New clsFileHandling().ProcessLine("1" & vbTab & """a""""b""" & vbTab & "c", fields))
        Assert.Equal(New String() {"1", "a""b", "c"}, fields)
    End Sub

    <Fact>
    Public Sub ProcessLineFallsBackToCommasWithoutTabs()
        Dim fields() As String = Nothing
        Assert.True(New clsFileHandling().ProcessLine("x,2.5,", fields))
        ' The trailing comma yields an empty third field; it is not dropped.
        Assert.Equal(New String() {"x", "2.5", ""}, fields)
        ' A quoted field keeps the comma inside it.
        Assert.True(New clsFileHandling().ProcessLine("""Lot A, east"",1.5", fields))
        Assert.Equal(New String() {"Lot A, east", "1.5"}, fields)
    End Sub

    <Fact>
    Public Sub SigningTheDefaultDataReturnsTheSignatureAndItsKey()
        TestDatabase.Open()
        ' Mid from position 21 skips the first 20 characters, so the DSA key XML must begin at
        ' character 21 of the returned string.
        Assert.StartsWith("<DSAKeyValue>", Mid(gEncrypt.EncryptDefaultData(), 21))
    End Sub
End Class
