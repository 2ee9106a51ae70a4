Partial Public Class clsQueries

    Friend Function FormatForSQLQuery(ByVal FieldName As String, ByVal DisplayFormatType As String) As String
        Dim ExponentString As String
        Dim SignificandString As String
        Dim ReturnString As String

        'Sets the FieldParm as needed to generate the returned value by the query
        'based on the data type.
        Select Case Left(DisplayFormatType, 1)
            Case "S"
                'scientific exponential notation with ExponentDispFmt decimal places
                'for the significand

                'CONVERT returns an Exponent value.  This value is the power of 10 to which
                'we will be using to as the base of the scientific notation
                ExponentString = "case when " & FieldName & "=0 then 0 " & _
                    "else floor(log(abs(" & FieldName & "))/log(10)) end"
                'Next CONVERT will be used to generate a value between 0 and the                
                'Significand.  "round" is used to elminate the 000...000 that follows the
                'e+/-?? when converting to a string
                SignificandString = "cast(cast(" & FieldName & _
                    "/power(cast(10 as float)," & ExponentString & _
                    ") as decimal(18," & CType(Val(Microsoft.VisualBasic.Right(DisplayFormatType, 1)), String) & ")) as nvarchar)"
                ' The exponent is left-padded with zeros and its last two characters kept, so
                ' 12345 with "S2" gives "1.23E+04".
                ReturnString = SignificandString & " + 'E' + " & _
                                "case when " & ExponentString & "<0 then '-' else '+' end" & _
                                " + " & "substring((replicate('0',2) + cast(abs(" & _
                                ExponentString & ") as nvarchar)),len((replicate('0',2)+cast(abs(" & _
                                ExponentString & ") as nvarchar)))-1, " & _
                                "len((replicate('0',2) + cast(abs(" & _
                                ExponentString & ") as nvarchar))))"
                ReturnString = "case when " & FieldName & " is null then null" & _
                    " else " & ReturnString & " end"
            Case "D"
                'floating point use D####.?? where #### are the total number of digits
                'and ?? are the deciamls.  Minimum 1 digit before the decimal point and
                'minimum on decimal place after the decimal point
                ReturnString = "cast(cast(" & FieldName & " as decimal(18," & CType(Val(Microsoft.VisualBasic.Right(DisplayFormatType, 1)), String) & ")) as float)"
            Case "I"
                'Integer output
                ReturnString = "coalesce(" & FieldName & ",0)"
            Case "B"
                'boolean
                If Microsoft.VisualBasic.Right(DisplayFormatType, 1) = "N" Then
                    ' Null and 0 are both false; "BN" returns a bit, while other B formats return
                    ' 'Y' or 'N' text.
                    ReturnString = "cast(case when coalesce(" & FieldName & ",0)=0 then 0 else 1 end as bit)"
                Else
                    ReturnString = "case when coalesce(" & FieldName & ",0)=0 then 'N' else 'Y' end"
                End If
            Case "N"
                'scientific exponential notation as for "S", returned as a float
                ReturnString = "cast(" & FormatForSQLQuery(FieldName, "S" & Mid(DisplayFormatType, 2)) & " as float)"
            Case "X"
                'The dbDate and dbDateMDY field formats are for dates.  When reading the data, the
                'system converts the dates from the SQL mm-dd-yyyy format for internal processing.  However,
                'to system should be able to read a data from a later file from another sheet.  The format
                'as a string for insertion into the dbBatchViewData table is either yyyy/mm/dd or yyyy/dd/mm.
                'Hence, when data are written in the generic query system, it should convert the field data
                'of type "datetime" from yyyymmdd to yyyy/mm/dd or yyyy/dd/mm, based on the data
                'source type of the worksheet.
                'Note that CONVERT for type 111 returns yyyy/mm/dd and for 101 returns mm/dd/yyyy

                'The third parameter of CONVERT indicates the desired date format.  Note that dates must
                'be explicitally convereted to a string before being placed in a query string or it will
                'generate an error.
                If Microsoft.VisualBasic.Right(DisplayFormatType, 1) = "S" Then
                    'for batchview we store as needed
                    FormatForSQLQuery = "111"
                Else
                    'convert to MM/DD/YYYY format
                    FormatForSQLQuery = "101"
                End If
                ' Null dates become an empty string rather than null.
                ReturnString = "case when " & FieldName & " is null then ''" & _
                         " else " & "CONVERT(nvarchar(10)," & FieldName & "," & FormatForSQLQuery & ") end"
            Case Else
                ReturnString = FieldName
        End Select
        FormatForSQLQuery = ReturnString
    End Function
    Friend Function FormatForDBEntry( _
                                    ByVal fieldvalue As String, _
                                    ByVal DisplayFormatType As String, _
                                    ByVal FieldName As String, _
                                    ByRef EncounteredDataTypeErrorFieldList As String, _
                                    Optional ByVal directvalue As Boolean = False) As String
        'This function is used to ensure that the string value entered into the SQL database is formatted for proper
        'entrainment into SQL and encounters the underlying data type format ad required by the SQL database.
        Dim ReturnString As String
        Dim ShortFieldValue As String
        Dim TempDate As Date

        ' Blank B and T values are let through so they become 0 and '' instead of null.
        If Trim(fieldvalue) = "" And Left(DisplayFormatType, 1) <> "B" And Left(DisplayFormatType, 1) <> "T" Then
            ReturnString = "null"
        Else
            'Sets the FieldParm as needed to generate the returned value by the query
            'based on the data type.
            Select Case Left(DisplayFormatType, 1)
                Case "S", "D", "N", "I"
                    'all string anbd numeric formats
                    If IsNumeric(fieldvalue) Then
                        ' Commas are removed first because Val stops at the first comma: "1,234"
                        ' gives 1234, not 1.
                        ReturnString = CStr(Val(Replace(fieldvalue, ",", "")))
                    Else
                        ReturnString = "null"
                        ' Field names gather in a comma-separated list, for example "Acres, Days",
                        ' and processing goes on.
                        EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & IIf(EncounteredDataTypeErrorFieldList = "", "", ", ") & FieldName
                    End If
                Case "B"
                    ShortFieldValue = Trim(UCase(fieldvalue))
                    Select Case ShortFieldValue
                        ' -1 is accepted because it is the numeric value of True in Visual Basic.
                        Case "TRUE", "YES", "T", "Y", "1", "-1"
                            ReturnString = "1"
                        ' An empty string is reachable here only for a whitespace-only value,
                        ' which the blank check lets through for B.
                        Case "FALSE", "NO", "F", "N", "0", ""
                            ReturnString = "0"
                        Case Else
                            'we have to set the default value for the output, so we
                            'face a choice between blank (ShortFieldValue="") and
                            'false (ShortFieldValue="0").
                            'either of these returns will be determined by set code
                            'in specific cases, so the decision is arbitrary.
                            'The arbitrary choice will be boolean vlaue is determined by
                            'a string of any type (ortherwise it woud have returned 0=false)
                            ReturnString = "0"
                            EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & IIf(EncounteredDataTypeErrorFieldList = "", "", ", ") & FieldName
                    End Select
                Case "X"
                    'The dbDate and dbDateMDY field formats are for dates.  Dates are written
                    'as a yyyy/MM/dd string so that the database reads them unambiguously.
                    If IsDate(fieldvalue) Then
                        TempDate = CDate(fieldvalue)
                        ' Dates are written as a quoted yyyy/MM/dd literal regardless of how the
                        ' user typed them.
                        ReturnString = "'" & TempDate.ToString("yyyy/MM/dd") & "'"
                    Else
                        ReturnString = "null"
                        EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & IIf(EncounteredDataTypeErrorFieldList = "", "", ", ") & FieldName
                    End If
                Case Else
                    'text is input as containing a length T## or just direct text for
                    'text with a length of 1 character.  No error capabilities if the
                    'string is too long for the current length - it is cut back to the
                    'required length.
                    Dim TextLength As Integer = CType(Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Mid(DisplayFormatType, 2)), Integer)
                    If Len(DisplayFormatType) = 1 Then TextLength = 1
                    ReturnString = "'" & Replace(Microsoft.VisualBasic.Left(Trim(fieldvalue), TextLength), "'", "''") _
                                    & "'"
                    ' The stored value is still the truncated text; this only records the field
                    ' with a "(too long)" note.
                    If Len(Trim(fieldvalue)) > TextLength Then
                        EncounteredDataTypeErrorFieldList = EncounteredDataTypeErrorFieldList & IIf(EncounteredDataTypeErrorFieldList = "", "", ", ") & FieldName & " (too long)"
                    End If
            End Select
        End If
        Return ReturnString
    End Function
    Friend Function GetCreateTableQueryString(ByVal tablename As String, ByVal fielddefs() As Globals.udtFieldDef)
        Dim index As Long
        Dim constrIndex As Long
        Dim tblrows As New DataTable
        Dim ReturnString As String
        Dim constrsts(2) As String

        ' fielddefs is 1-based; an upper bound of 0 means no fields, and no table is dropped or
        ' created.
        If UBound(fielddefs) = 0 Then Return ""
        'deleting and essentially recreating the table will blow out
        'all of the user-defined indexes.  Therefore, only delete 
        'the table if it already exists
        Me.RunQuery("SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES " & _
                    "WHERE TABLE_NAME = '" & Replace(tablename, "'", "''") & "'", tblrows)
        If tblrows.Rows.Count <> 0 Then
            'the table currently resides in the database
            Me.RunQuery("DROP TABLE [" & tablename & "];")
        End If
        ReturnString = "CREATE TABLE [" & tablename & "] "
        constrIndex = 0
        For index = 1 To UBound(fielddefs)
            ReturnString = ReturnString & IIf(index = 1, "(", ", ") _
                                 & "[" & fielddefs(index).fieldname & "] " _
                                 & fielddefs(index).fielddatatype & " " _
                                 & IIf(fielddefs(index).allownull, "", "NOT ") _
                                 & "NULL" _
                                 & IIf(fielddefs(index).defaultvalue <> "", _
                                    " CONSTRAINT [DF_" & tablename & "_" & _
                                    fielddefs(index).fieldname & "]" & _
                                    " DEFAULT " & fielddefs(index).defaultvalue _
                                 , "")
            ' All primary key fields form one composite key in field order, e.g. "PK_t PRIMARY KEY
            ' ([A], [B])".
            If fielddefs(index).primarykey Then constrsts(0) = constrsts(0) & _
                                 IIf(constrsts(0) = "", ", CONSTRAINT [PK_" & _
                                    tablename & "] PRIMARY KEY ", "") _
                                 & IIf(constrsts(0) = "", "(", ", ") & "[" & _
                                 fielddefs(index).fieldname & "]"
            ' uniquefield = 2 fields share one composite UQ_ constraint, while uniquefield = 1
            ' fields each get their own, numbered UQ1_, UQ2_ and so on.
            If fielddefs(index).uniquefield = 2 Then constrsts(1) = constrsts(1) & _
                                 IIf(constrsts(1) = "", ", CONSTRAINT [UQ_" & _
                                 tablename & "] UNIQUE ", "") _
                                 & IIf(constrsts(1) = "", "(", ", ") & "[" & _
                                 fielddefs(index).fieldname & "]"
            If fielddefs(index).uniquefield = 1 Then
                constrIndex = constrIndex + 1
                constrsts(2) = constrsts(2) & _
                               ", CONSTRAINT [UQ" & constrIndex & "_" & _
                               tablename & "] UNIQUE ([" & _
                               fielddefs(index).fieldname & "])"
            End If
        Next index
        If constrsts(0) <> "" Then constrsts(0) = constrsts(0) & ")"
        If constrsts(1) <> "" Then constrsts(1) = constrsts(1) & ")"
        ' Every constraint piece begins with ", ", so it can follow the last column directly
        ' before the closing parenthesis.
        Return ReturnString & constrsts(0) & constrsts(1) & constrsts(2) & ");"
    End Function
    Public Function GetFillTableRowFromRowQueryString(ByRef row As System.Data.DataRow, ByVal tablename As String, _
                                        ByVal fieldnames() As String, ByVal fielddatatype() As String, _
                                        ByVal LineID As Long, _
                                        ByRef EncounteredDataTypeErrorFieldList As String, _
                                        Optional ByRef row2 As DataRow = Nothing) As String
        '- creates an SQL string of syntax type "insert into [tblname] (fieldnames) values (fielddata).
        '- both must be passed ByRef (must be ByRef - these values are changed for ALL cases where they are
        '   used or to the output of this function.
        '- strongly type arrays are used since they are designed for multiple individual cases 
        '- for an upware arry, the index should be zero based
        '- the first field in the field name array is the primary key and is stripped off the second (the comma
        '- The LineID is added as the last entry in the field values and field names for the second row
        '
        Dim SQLQueryString As String
        Dim fieldvalue As String
        Dim FieldDataString As String = ""
        Dim fieldnamesString As String = ""
        Dim index As Integer
        Dim BlankRow As Boolean

        GetFillTableRowFromRowQueryString = ""
        EncounteredDataTypeErrorFieldList = ""
        'creating a list of field vlaues and names based on the row1/2, the default
        'value if the field is not found or a null field, and text if too short/long, number with a
        BlankRow = True
        ' Index 0 of fieldnames and fielddatatype is skipped; field data starts at element 1.
        For index = 1 To UBound(fielddatatype)
            ' Appending "" turns a DBNull field into an empty string, which FormatForDBEntry then
            ' writes as null, '' or 0 according to the format.
            fieldvalue = FormatForDBEntry(row(fieldnames(index)) & "", fielddatatype(index), fieldnames(index), EncounteredDataTypeErrorFieldList)
            ' BlankRow stays True only while every value is null, '' or 0,
            ' so a row of all zeros or false flags counts as blank.
            If LCase(fieldvalue) <> "null" And LCase(fieldvalue) <> "''" And LCase(fieldvalue) <> "0" Then BlankRow = False
            ' Rows of this table are always inserted, even when every value is blank.
            If tablename = "tblConstDustMitigation" Then BlankRow = False
            FieldDataString = FieldDataString & "," & fieldvalue
            fieldnamesString = fieldnamesString & ",[" & fieldnames(index) & "]"
        Next index
        If LineID > 0 Then
            FieldDataString = FieldDataString & "," & CStr(LineID)
            fieldnamesString = fieldnamesString & ",LineID"
        End If
        ' A blank row returns an empty string and replaces any type errors gathered above with
        ' this single marker.
        If BlankRow Then
            EncounteredDataTypeErrorFieldList = "All (Blank Line)"
        Else
            ' Mid drops the leading comma each loop pass adds to both lists.
            Return "INSERT INTO [" & tablename & "]" & " (" & Mid(fieldnamesString, 2) & ") VALUES " & "(" & Mid(FieldDataString, 2) & ")"
        End If
    End Function
    Friend Function GetCreateIndexes(ByVal row As DataRow) As String

        ' Create the index queries from the field data (field data is in the code
        ' 'cause it is to be used by all

        Dim indexName = CStr(row("IndexName"))
        Dim table As String = CStr(row("IndexedTableName"))
        Dim fld1 As String = CStr(row("IndexedField1"))
        ' IndexedField2 to 4 may be DBNull; they are read as empty so the number of filled fields
        ' picks the statement.
        Dim fld2 As String = CStr(IIf(row("IndexedField2") Is System.DBNull.Value, String.Empty, row("IndexedField2")))
        Dim fld3 As String = CStr(IIf(row("IndexedField3") Is System.DBNull.Value, String.Empty, row("IndexedField3")))
        Dim fld4 As String = CStr(IIf(row("IndexedField4") Is System.DBNull.Value, String.Empty, row("IndexedField4")))

        If (Not String.IsNullOrEmpty(fld1) And String.IsNullOrEmpty(fld2) And String.IsNullOrEmpty(fld3) And String.IsNullOrEmpty(fld4)) Then
            Return String.Format("CREATE INDEX {0} ON {1} ({2})", indexName, table, row("IndexedField1"))
        ElseIf (Not String.IsNullOrEmpty(fld1) And Not String.IsNullOrEmpty(fld2) And String.IsNullOrEmpty(fld3) And String.IsNullOrEmpty(fld4)) Then

            Return String.Format("CREATE INDEX {0} ON {1} ({2}, {3})", indexName, table, row("IndexedField1"), row("IndexedField2"))
        ElseIf (Not String.IsNullOrEmpty(fld1) And Not String.IsNullOrEmpty(fld2) And Not String.IsNullOrEmpty(fld3) And String.IsNullOrEmpty(fld4)) Then

            Return String.Format("CREATE INDEX {0} ON {1} ({2}, {3}, {4})", indexName, table, row("IndexedField1"), row("IndexedField2"), row("IndexedField3"))
        Else

            Return String.Format("CREATE INDEX {0} ON {1} ({2}, {3}, {4}, {5})", indexName, table, row("IndexedField1"), _
                                 row("IndexedField2"), row("IndexedField3"), row("IndexedField4"))
        End If

    End Function
End Class
