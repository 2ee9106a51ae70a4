' Part of the stand-in for System.Data.SqlServerCe (see SqlServerCe.vb): the SQLite functions that give the translated
' statements T-SQL's meaning (datediff, dateadd, datepart, the casts to text, datetime and bit, len, replicate, + decided
' at run time, and the normalising of values written to datetime, bit and numeric columns), and the set-up every
' connection runs. Values arrive from SQLite as Long, Double, String, Byte() or DBNull; datetimes are stored as
' yyyy-MM-dd HH:mm:ss text.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlServerCe

Friend NotInheritable Class TsqlFunctions

    Public Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
    Public Const CanonFmt As String = "yyyy-MM-dd HH:mm:ss"
    Private Shared ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyy/M/d", "yyyy/M/d H:mm:ss",
        "M/d/yyyy", "M/d/yyyy h:mm:ss tt", "M/d/yyyy H:mm:ss", "MM/dd/yyyy HH:mm:ss", "yyyyMMdd", "yyyy-MM-ddTHH:mm:ss", "MMM d yyyy h:mmtt"}

    Public Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Public Shared Function ToDate(v As Object, ByRef d As DateTime) As Boolean
        If IsNull(v) Then Return False
        If TypeOf v Is DateTime Then d = CType(v, DateTime) : Return True
        If TypeOf v Is Long OrElse TypeOf v Is Double Then d = New DateTime(1900, 1, 1).AddDays(CDbl(v)) : Return True ' T-SQL: number = days since 1900-01-01
        Dim s = CStr(v).Trim()
        If DateTime.TryParseExact(s, DateFormats, Inv, Globalization.DateTimeStyles.AllowWhiteSpaces, d) Then Return True
        Return DateTime.TryParse(s, Inv, Globalization.DateTimeStyles.AllowWhiteSpaces, d)
    End Function

    Public Shared Function ToDateObj(v As Object) As Object
        Dim d As DateTime
        If IsNull(v) Then Return DBNull.Value
        If ToDate(v, d) Then Return d.ToString(CanonFmt, Inv)
        Throw New InvalidCastException("Conversion failed when converting date and/or time from character string: " & CStr(v))
    End Function

    ' SQL Server style 0 for float: 6 significant digits, e+006 style exponent.
    Public Shared Function FloatToStr(x As Double) As String
        If x = 0 Then Return "0"
        Dim e = CInt(Math.Floor(Math.Log10(Math.Abs(x))))
        Dim r = Double.Parse(x.ToString("G6", Inv), Inv)
        e = CInt(Math.Floor(Math.Log10(Math.Abs(r))))
        If e < -4 OrElse e >= 6 Then
            Dim m = r / Math.Pow(10, e)
            Return m.ToString("0.#####", Inv) & "e" & If(e < 0, "-", "+") & Math.Abs(e).ToString("000")
        End If
        Return r.ToString("0.#####################", Inv)
    End Function

    Public Shared Function ToStr(v As Object) As Object
        If IsNull(v) Then Return DBNull.Value
        If TypeOf v Is Double Then Return FloatToStr(CDbl(v))
        If TypeOf v Is Long Then Return CLng(v).ToString(Inv)
        Return CStr(v)
    End Function

    Public Shared Function NormPart(p As Object) As String
        Select Case CStr(p).ToLowerInvariant()
            Case "dd", "d", "day" : Return "dd"
            Case "dy", "y", "dayofyear" : Return "dy"
            Case "yy", "yyyy", "year" : Return "yy"
            Case "mm", "m", "month" : Return "mm"
            Case "qq", "q", "quarter" : Return "qq"
            Case "wk", "ww", "week" : Return "wk"
            Case "dw", "weekday" : Return "dw"
            Case "hh", "hour" : Return "hh"
            Case "mi", "n", "minute" : Return "mi"
            Case "ss", "s", "second" : Return "ss"
        End Select
        Throw New InvalidCastException("unknown datepart " & CStr(p))
    End Function

    ' Base of the functions: an error raised in one becomes the SQLite error of the statement (as T-SQL raises it),
    ' instead of an exception thrown through the native library.
    Friend MustInherit Class TsqlFunction
        Inherits SqliteFunction

        Private Shared ReadOnly ContextField As Reflection.FieldInfo = GetType(SqliteFunction).GetField("_context", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)

        <Runtime.InteropServices.DllImport("sqlite3")>
        Private Shared Sub sqlite3_result_error(context As IntPtr, message As Byte(), length As Integer)
        End Sub

        Public NotOverridable Overrides Function Invoke(args As Object()) As Object
            Try
                Return Calc(args)
            Catch ex As Exception
                Dim msg = Text.Encoding.UTF8.GetBytes(ex.Message)
                sqlite3_result_error(CType(ContextField.GetValue(Me), IntPtr), msg, msg.Length)
                Return ex.Message   ' the returned text becomes the error message SQLite reports
            End Try
        End Function

        Protected MustOverride Function Calc(a As Object()) As Object
    End Class

    <SqliteFunction(Name:="tsql_datediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnDateDiff : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            Dim d1, d2 As DateTime
            If Not ToDate(a(1), d1) OrElse Not ToDate(a(2), d2) Then Return DBNull.Value
            Select Case NormPart(a(0))
                Case "dd", "dy" : Return CLng((d2.Date - d1.Date).TotalDays)
                Case "yy" : Return CLng(d2.Year - d1.Year)
                Case "mm" : Return CLng((d2.Year - d1.Year) * 12 + d2.Month - d1.Month)
                Case "wk" : Return CLng((d2.Date.AddDays(-CInt(d2.DayOfWeek)) - d1.Date.AddDays(-CInt(d1.DayOfWeek))).TotalDays / 7)
                ' Hours, minutes and seconds count whole elapsed units rounded down, so 10:59 to
                ' 11:00 gives 0 hours here. SQL Server's DATEDIFF counts the boundaries crossed
                ' and gives 1.
                Case "hh" : Return CLng(Math.Floor((d2 - d1).TotalHours))
                Case "mi" : Return CLng(Math.Floor((d2 - d1).TotalMinutes))
                ' Case Else also takes qq and dw, so both return seconds here. In SQL Server,
                ' DATEDIFF counts quarter boundaries for qq and days for dw.
                Case Else : Return CLng(Math.Floor((d2 - d1).TotalSeconds))
            End Select
        End Function
    End Class

    <SqliteFunction(Name:="tsql_dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnDateAdd : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            Dim d As DateTime
            If IsNull(a(1)) OrElse Not ToDate(a(2), d) Then Return DBNull.Value
            Dim n = CLng(Math.Truncate(Convert.ToDouble(a(1), Inv)))
            Select Case NormPart(a(0))
                Case "dd", "dy", "dw" : d = d.AddDays(n)
                Case "yy" : d = d.AddYears(CInt(n))
                Case "mm" : d = d.AddMonths(CInt(n))
                Case "qq" : d = d.AddMonths(CInt(n) * 3)
                Case "wk" : d = d.AddDays(7 * n)
                Case "hh" : d = d.AddHours(n)
                Case "mi" : d = d.AddMinutes(n)
                Case Else : d = d.AddSeconds(n)
            End Select
            Return d.ToString(CanonFmt, Inv)
        End Function
    End Class

    <SqliteFunction(Name:="tsql_datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnDatePart : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            Dim d As DateTime
            If Not ToDate(a(1), d) Then Return DBNull.Value
            Select Case NormPart(a(0))
                Case "yy" : Return CLng(d.Year)
                Case "mm" : Return CLng(d.Month)
                Case "dd" : Return CLng(d.Day)
                Case "dy" : Return CLng(d.DayOfYear)
                Case "qq" : Return CLng((d.Month + 2) \ 3)
                Case "dw" : Return CLng(d.DayOfWeek) + 1
                Case "hh" : Return CLng(d.Hour)
                Case "mi" : Return CLng(d.Minute)
                ' Case Else also takes wk, so DATEPART(wk, ...) returns the second here. SQL
                ' Server returns the week of the year.
                Case Else : Return CLng(d.Second)
            End Select
        End Function
    End Class

    <SqliteFunction(Name:="tsql_datetime", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnDatetime : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            Return ToDateObj(a(0))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_str", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnStr : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            Return ToStr(a(0))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_decstr", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnDecStr : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            If IsNull(a(0)) Then Return DBNull.Value
            Dim x = Math.Round(Convert.ToDouble(a(0), Inv), CInt(a(1)), MidpointRounding.AwayFromZero)
            Return x.ToString("F" & CInt(a(1)), Inv)
        End Function
    End Class

    <SqliteFunction(Name:="tsql_convert_str", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnConvertStr : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            Dim d As DateTime
            If IsNull(a(0)) Then Return DBNull.Value
            If TypeOf a(0) Is String AndAlso ToDate(a(0), d) Then
                Select Case CLng(a(1))
                    Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
                    Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
                    Case Else   ' style 0: "mon dd yyyy hh:miAM", day and hour padded with spaces
                        Dim h = d.Hour Mod 12
                        Return d.ToString("MMM ", Inv) & d.Day.ToString().PadLeft(2) & d.ToString(" yyyy ", Inv) & If(h = 0, 12, h).ToString().PadLeft(2) & d.ToString(":mm", Inv) & If(d.Hour < 12, "AM", "PM")
                End Select
            End If
            Return ToStr(a(0))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_len", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnLen : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            If IsNull(a(0)) Then Return DBNull.Value
            Return CLng(CStr(ToStr(a(0))).TrimEnd(" "c).Length)
        End Function
    End Class

    <SqliteFunction(Name:="tsql_replicate", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnReplicate : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            If IsNull(a(0)) OrElse IsNull(a(1)) OrElse CLng(a(1)) < 0 Then Return DBNull.Value
            Return String.Concat(Enumerable.Repeat(CStr(ToStr(a(0))), CInt(a(1))))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_bit", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnBit : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            Return Bit(a(0))
        End Function

        Public Shared Function Bit(v As Object) As Object
            If IsNull(v) Then Return DBNull.Value
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim().ToLowerInvariant()
                If s = "true" Then Return 1L
                If s = "false" Then Return 0L
                Dim x As Double
                If Double.TryParse(s, Globalization.NumberStyles.Float, Inv, x) Then Return If(x <> 0, 1L, 0L)
                Throw New InvalidCastException("Conversion failed when converting '" & CStr(v) & "' to bit")
            End If
            Return If(Convert.ToDouble(v, Inv) <> 0, 1L, 0L)
        End Function
    End Class

    ' Used by the normalising triggers: text in a numeric column becomes a number, '' becomes 0.
    <SqliteFunction(Name:="tsql_num", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnNum : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            Return Num(a(0))
        End Function

        Public Shared Function Num(v As Object) As Object
            If Not TypeOf v Is String Then Return v
            Dim s = CStr(v).Trim()
            If s = "" Then Return 0L
            Dim l As Long, x As Double
            If Long.TryParse(s, Globalization.NumberStyles.Integer, Inv, l) Then Return l
            If Double.TryParse(s, Globalization.NumberStyles.Float, Inv, x) Then Return x
            Throw New InvalidCastException("Error converting data type nvarchar to numeric: " & s)
        End Function
    End Class

    ' Runtime + when the operand types are unknown when translating.
    <SqliteFunction(Name:="tsql_add", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnAdd : Inherits TsqlFunction
        Protected Overrides Function Calc(a As Object()) As Object
            If IsNull(a(0)) OrElse IsNull(a(1)) Then Return DBNull.Value
            Dim s0 = TypeOf a(0) Is String, s1 = TypeOf a(1) Is String
            If s0 And s1 Then Return CStr(a(0)) & CStr(a(1))
            If Not s0 And Not s1 Then
                If TypeOf a(0) Is Long AndAlso TypeOf a(1) Is Long Then Return CLng(a(0)) + CLng(a(1))
                Return Convert.ToDouble(a(0), Inv) + Convert.ToDouble(a(1), Inv)
            End If
            ' one side text, other numeric: T-SQL converts the text to the number's type
            Dim t = CStr(If(s0, a(0), a(1))).Trim()
            Dim x As Double
            If Not Double.TryParse(t, Globalization.NumberStyles.Float, Inv, x) Then Throw New InvalidCastException("Conversion failed when converting the nvarchar value '" & t & "' to a number")
            ' Mixed text and a number always add as Double here, so '2' + 3 gives 5.0 and '2.5' +
            ' 3 gives 5.5. SQL Server converts the text to int when the other side is int, so it
            ' gives 5 and fails on '2.5'.
            Return x + Convert.ToDouble(If(s0, a(1), a(0)), Inv)
        End Function
    End Class

    Public Shared Sub RegisterAll()
        For Each t In {GetType(FnDateDiff), GetType(FnDateAdd), GetType(FnDatePart), GetType(FnDatetime), GetType(FnStr), GetType(FnDecStr),
                       GetType(FnConvertStr), GetType(FnLen), GetType(FnReplicate), GetType(FnBit), GetType(FnNum), GetType(FnAdd)}
            SqliteFunction.RegisterFunction(t)
        Next
    End Sub

    ' A value read from SQLite as the type the reader gives its column (SQL Server Compact's types).
    Public Shared Function ToType(v As Object, t As Type) As Object
        If IsNull(v) OrElse v.GetType() Is t Then Return If(v, DBNull.Value)
        If t Is GetType(String) Then Return ToStr(v)
        Dim d As DateTime
        If t Is GetType(DateTime) Then
            If ToDate(v, d) Then Return d
            Throw New InvalidCastException("Conversion failed when converting date and/or time from character string: " & CStr(v))
        End If
        If t Is GetType(Boolean) Then Return CLng(FnBit.Bit(v)) <> 0
        Dim n = FnNum.Num(v)
        If TypeOf n Is Boolean Then n = If(CBool(n), 1L, 0L)
        If t Is GetType(Integer) Then Return CInt(Math.Truncate(Convert.ToDouble(n, Inv)))
        Return Convert.ToDouble(n, Inv)
    End Function

    ' Run on every open: SQL Server Compact's lazy flushing without a journal file beside the .sdf, and the
    ' information_schema views the translator points to.
    Public Const ConnectionSetup As String = "PRAGMA synchronous=OFF; PRAGMA journal_mode=MEMORY;
CREATE TEMP VIEW information_schema_tables AS
  SELECT name COLLATE NOCASE AS TABLE_NAME, 'TABLE' AS TABLE_TYPE
  FROM main.sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite%';
CREATE TEMP VIEW information_schema_columns AS
  SELECT m.name COLLATE NOCASE AS TABLE_NAME, p.name COLLATE NOCASE AS COLUMN_NAME, p.cid+1 AS ORDINAL_POSITION,
    lower(trim(CASE WHEN instr(p.type,'(')>0 THEN substr(p.type,1,instr(p.type,'(')-1) ELSE p.type END)) AS DATA_TYPE,
    CASE WHEN lower(p.type) LIKE '%char(%' THEN CAST(substr(p.type,instr(p.type,'(')+1) AS INTEGER)
         WHEN lower(p.type)='ntext' THEN 536870911 END AS CHARACTER_MAXIMUM_LENGTH,
    CASE WHEN p.""notnull"" THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, p.dflt_value AS COLUMN_DEFAULT
  FROM main.sqlite_master m JOIN pragma_table_info(m.name) p
  WHERE m.type='table' AND m.name NOT LIKE 'sqlite%';
CREATE TEMP VIEW information_schema_indexes AS
  SELECT m.name COLLATE NOCASE AS TABLE_NAME,
    CASE il.origin WHEN 'pk' THEN 'PK_'||m.name WHEN 'c' THEN substr(il.name,length(m.name)+2) ELSE il.name END AS INDEX_NAME,
    ii.name AS COLUMN_NAME, ii.seqno+1 AS ORDINAL_POSITION, il.""unique"" AS ""UNIQUE"", il.origin='pk' AS PRIMARY_KEY
  FROM main.sqlite_master m JOIN pragma_index_list(m.name) il JOIN pragma_index_info(il.name) ii
  WHERE m.type='table';"
End Class

End Namespace
