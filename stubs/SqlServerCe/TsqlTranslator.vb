' Part of the stand-in for System.Data.SqlServerCe (see SqlServerCe.vb): turns the T-SQL the program builds into SQLite's
' dialect with SQL Server Compact's meaning. Tokenises, then walks each bracket level typing every expression from its
' literals, functions and the declared types of the columns it names: + becomes || on strings, a date shift on
' datetimes and tsql_add (decided at run time) where the types are unknown; datediff, dateadd, datepart, cast, convert,
' len and replicate go to the functions of TsqlFunctions.vb; information_schema views to the temporary views made on
' every open; CREATE TABLE gets COLLATE NOCASE on character columns and triggers that normalise what is written to
' datetime, bit and numeric columns; index names are qualified by their table (SQLite's are database-wide).
Namespace Global.System.Data.SqlServerCe

    Friend Class TsqlTranslator
        Friend Enum TK
            Str
            Num
            Ident
            QIdent
            Param
            Op
        End Enum

        Friend Class Tok
            Public Kind As TK
            Public Text As String
            Public Name As String
            Public Sub New(k As TK, t As String, Optional n As String = Nothing)
                Kind = k : Text = t : Name = If(n, t)
            End Sub
            Public Function IsWord(s As String) As Boolean
                Return (Kind = TK.Ident OrElse Kind = TK.Op) AndAlso String.Equals(Text, s, StringComparison.OrdinalIgnoreCase)
            End Function
        End Class

            ' Static type classes: S string, I integer, F float, D datetime, B bit, N null literal, U unknown.
        Friend Class Ex
            Public Sql As String
            Public Ty As Char
            Public Scale As Integer = -1
            Public Atomic As Boolean
        End Class

        Private ReadOnly colType As Func(Of String, Char)
        Private toks As List(Of Tok)
        Private match As Integer()
        Private Triggers As New List(Of String)
        Private ResultTypes As New List(Of Char)     ' static type of each top-level select item, for the reader
        Private Shared ReadOnly ListEnd As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"from", "into", "where", "group", "order", "union", "having"}

        Private Shared ReadOnly Boundary As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "select", "distinct", "all", "from", "where", "group", "order", "by", "having", "on", "join", "inner", "left", "right", "full",
            "outer", "cross", "as", "and", "or", "not", "in", "is", "like", "escape", "between", "exists", "when", "then", "else", "union",
            "insert", "into", "values", "update", "set", "delete", "create", "table", "index", "drop", "asc", "desc", "constraint",
            "primary", "key", "unique", "default", ",", ";", "=", "<>", "!=", "<", ">", "<=", ">="}

        Public Sub New(columnType As Func(Of String, Char))
            colType = columnType
        End Sub

        Public Shared Function Tokenize(sql As String) As List(Of Tok)
            Dim r As New List(Of Tok), i = 0, n = sql.Length
            While i < n
                Dim c = sql(i)
                If Char.IsWhiteSpace(c) Then i += 1 : Continue While
                If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                    While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
                    Continue While
                End If
                If (c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c Then i += 1 : c = "'"c
                If c = "'"c Then
                    Dim j = i + 1
                    Do
                        If j >= n Then Throw New FormatException("Unterminated string literal")
                        If sql(j) = "'"c Then
                            If j + 1 < n AndAlso sql(j + 1) = "'"c Then j += 2 : Continue Do
                            Exit Do
                        End If
                        j += 1
                    Loop
                    r.Add(New Tok(TK.Str, sql.Substring(i, j - i + 1))) : i = j + 1 : Continue While
                End If
                If c = "["c OrElse c = """"c Then
                    ' The name ends at the first closing ] or ". T-SQL's doubled ]] escape inside
                    ' a bracketed name is not recognised here, so such a name is cut short.
                    Dim j = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                    r.Add(New Tok(TK.QIdent, sql.Substring(i, j - i + 1), sql.Substring(i + 1, j - i - 1))) : i = j + 1 : Continue While
                End If
                If Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                    Dim j = i
                    While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                    If j < n AndAlso sql(j) = "."c Then
                        j += 1
                        While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                    End If
                    If j + 1 < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso (Char.IsDigit(sql(j + 1)) OrElse ((sql(j + 1) = "+"c OrElse sql(j + 1) = "-"c) AndAlso j + 2 < n AndAlso Char.IsDigit(sql(j + 2)))) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                    End If
                    r.Add(New Tok(TK.Num, sql.Substring(i, j - i))) : i = j : Continue While
                End If
                If Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                    Dim j = i + 1
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".IndexOf(sql(j)) >= 0) : j += 1 : End While
                    r.Add(New Tok(If(c = "@"c, TK.Param, TK.Ident), sql.Substring(i, j - i))) : i = j : Continue While
                End If
                If i + 1 < n Then
                    Dim two = sql.Substring(i, 2)
                    If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "||" Then r.Add(New Tok(TK.Op, two)) : i += 2 : Continue While
                End If
                r.Add(New Tok(TK.Op, c.ToString())) : i += 1
            End While
            Return r
        End Function

        ' Returns SQLite text for one T-SQL statement (a trailing ';' is dropped).
        ' What one statement becomes: its SQLite text, the triggers to create after it, the static type of each
        ' top-level select item (for the reader) and whether it changes the schema.
        Friend Class Result
            Public Sql As String
            Public Triggers As List(Of String)
            Public ResultTypes As List(Of Char)
            Public IsDdl As Boolean
        End Class

        ' Type class of a declared T-SQL (or SQLite) column type.
        Public Shared Function TypeClass(declared As String) As Char
            Dim t = declared.Trim().ToLowerInvariant()
            If t.Contains("(") Then t = t.Substring(0, t.IndexOf("("c)).Trim()
            Select Case t
                Case "nvarchar", "varchar", "nchar", "char", "ntext", "text" : Return "S"c
                Case "int", "integer", "bigint", "smallint", "tinyint" : Return "I"c
                Case "float", "real", "double", "decimal", "numeric", "money" : Return "F"c
                Case "bit" : Return "B"c
                Case "datetime", "smalldatetime", "date", "datetime2" : Return "D"c
            End Select
            Return "U"c
        End Function

        ' Translates one T-SQL statement (a trailing ';' is dropped).
        Public Function Translate(sql As String) As Result
            toks = Tokenize(sql)
            While toks.Count > 0 AndAlso toks(toks.Count - 1).IsWord(";")
                toks.RemoveAt(toks.Count - 1)
            End While
            match = New Integer(toks.Count - 1) {}
            Dim st As New Stack(Of Integer)
            For i = 0 To toks.Count - 1
                If toks(i).IsWord("(") OrElse (toks(i).Kind = TK.Ident AndAlso toks(i).IsWord("case")) Then
                    st.Push(i)
                ElseIf toks(i).IsWord(")") OrElse (toks(i).Kind = TK.Ident AndAlso toks(i).IsWord("end")) Then
                    If st.Count = 0 Then Throw New FormatException("Unbalanced " & toks(i).Text)
                    Dim o = st.Pop() : match(o) = i : match(i) = o
                End If
            Next
            If st.Count > 0 Then Throw New FormatException("Unbalanced " & toks(st.Peek()).Text)
            Dim r As New Result With {.Triggers = Triggers, .ResultTypes = ResultTypes,
                .IsDdl = toks.Count > 0 AndAlso (toks(0).IsWord("create") OrElse toks(0).IsWord("drop") OrElse toks(0).IsWord("alter"))}
            If toks.Count >= 2 AndAlso toks(0).IsWord("create") AndAlso toks(1).IsWord("table") Then
                r.Sql = CreateTable()
                Return r
            End If
            If toks.Count >= 5 AndAlso toks(0).IsWord("create") AndAlso toks(1).IsWord("index") AndAlso toks(3).IsWord("on") Then
                ' SQLite index names are database-wide, SQL CE ones per table: qualify with the table name.
                toks(2) = New Tok(TK.QIdent, "[" & toks(4).Name & "." & toks(2).Name & "]", toks(4).Name & "." & toks(2).Name)
            End If
            Dim ty As Char
            r.Sql = Seq(0, toks.Count, ty)
            Return r
        End Function

        Private Function IsOpen(i As Integer) As Boolean
            Return toks(i).IsWord("(") OrElse (toks(i).Kind = TK.Ident AndAlso toks(i).IsWord("case"))
        End Function

        Private Function IsBoundary(t As Tok) As Boolean
            Return (t.Kind = TK.Ident OrElse t.Kind = TK.Op) AndAlso Boundary.Contains(t.Text)
        End Function

        Private Function Seq(a As Integer, b As Integer, ByRef ty As Char) As String
            Dim parts As New List(Of String), types As New List(Of Char)
            Dim i = a, top = (a = 0), state = 0   ' state: 0 before select list, 1 in it, 2 after it
            Dim prev As Tok = Nothing
            While i < b
                If IsBoundary(toks(i)) Then
                    If top AndAlso state = 0 AndAlso toks(i).IsWord("select") Then state = 1
                    If top AndAlso state = 1 AndAlso ListEnd.Contains(toks(i).Text) Then state = 2
                    prev = toks(i)
                    parts.Add(toks(i).Text) : i += 1
                Else
                    Dim j = i
                    While j < b AndAlso Not IsBoundary(toks(j))
                        j = If(IsOpen(j), match(j) + 1, j + 1)
                    End While
                    Dim e = Segment(i, j)
                    parts.Add(e.Sql) : types.Add(e.Ty)
                    If state = 1 AndAlso prev IsNot Nothing AndAlso (prev.IsWord("select") OrElse prev.IsWord("distinct") OrElse prev.IsWord(",")) Then
                        If e.Sql.EndsWith("*") Then state = 2 Else ResultTypes.Add(e.Ty)
                    End If
                    i = j
                End If
            End While
            ty = If(parts.Count = 1 AndAlso types.Count = 1, types(0), "U"c)
            Return String.Join(" ", parts)
        End Function

        Private Function Segment(a As Integer, b As Integer) As Ex
            Dim p = a
            Dim first = AddExpr(p, b)
            If p >= b Then Return first
            Dim sb As New Text.StringBuilder(first.Sql)
            While p < b
                sb.Append(" ").Append(AddExpr(p, b).Sql)
            End While
            Return New Ex With {.Sql = sb.ToString(), .Ty = "U"c}
        End Function

        Private Shared Function IsNum(c As Char) As Boolean
            Return c = "I"c OrElse c = "F"c OrElse c = "B"c
        End Function

        Private Shared Function Wrap(e As Ex) As String
            Return If(e.Atomic, e.Sql, "(" & e.Sql & ")")
        End Function

        Private Function AddExpr(ByRef p As Integer, b As Integer) As Ex
            Dim l = MulExpr(p, b)
            While p < b AndAlso (toks(p).IsWord("+") OrElse toks(p).IsWord("-"))
                Dim op = toks(p).Text : p += 1
                l = Combine(l, op, MulExpr(p, b))
            End While
            Return l
        End Function

        Private Function Combine(l As Ex, op As String, r As Ex) As Ex
            Dim lt = l.Ty, rt = r.Ty
            If lt = "N"c Then lt = rt
            If rt = "N"c Then rt = lt
            If op = "-" Then
                If lt = "D"c AndAlso IsNum(rt) Then Return New Ex With {.Sql = "tsql_dateadd('dd', -(" & r.Sql & "), " & l.Sql & ")", .Ty = "D"c, .Atomic = True}
                Return New Ex With {.Sql = l.Sql & " - " & r.Sql, .Ty = If(lt = "I"c AndAlso rt = "I"c, "I"c, "F"c)}
            End If
            If lt = "S"c AndAlso rt = "S"c Then Return New Ex With {.Sql = Wrap(l) & " || " & Wrap(r), .Ty = "S"c}
            If IsNum(lt) AndAlso IsNum(rt) Then Return New Ex With {.Sql = l.Sql & " + " & r.Sql, .Ty = If(lt = "I"c AndAlso rt = "I"c, "I"c, "F"c)}
            If lt = "D"c AndAlso IsNum(rt) Then Return New Ex With {.Sql = "tsql_dateadd('dd', " & r.Sql & ", " & l.Sql & ")", .Ty = "D"c, .Atomic = True}
            If rt = "D"c AndAlso IsNum(lt) Then Return New Ex With {.Sql = "tsql_dateadd('dd', " & l.Sql & ", " & r.Sql & ")", .Ty = "D"c, .Atomic = True}
            Return New Ex With {.Sql = "tsql_add(" & l.Sql & ", " & r.Sql & ")", .Ty = If(lt = "S"c OrElse rt = "S"c, "S"c, "U"c), .Atomic = True}
        End Function

        Private Function MulExpr(ByRef p As Integer, b As Integer) As Ex
            Dim l = Unary(p, b)
            While p < b AndAlso (toks(p).IsWord("*") OrElse toks(p).IsWord("/") OrElse toks(p).IsWord("%"))
                Dim op = toks(p).Text : p += 1
                Dim r = Unary(p, b)
                l = New Ex With {.Sql = l.Sql & " " & op & " " & r.Sql, .Ty = If(l.Ty = "I"c AndAlso r.Ty = "I"c, "I"c, "F"c)}
            End While
            Return l
        End Function

        Private Function Unary(ByRef p As Integer, b As Integer) As Ex
            If p < b AndAlso (toks(p).IsWord("-") OrElse toks(p).IsWord("+") OrElse toks(p).IsWord("~")) Then
                Dim op = toks(p).Text : p += 1
                Dim e = Unary(p, b)
                Return New Ex With {.Sql = op & e.Sql, .Ty = If(e.Ty = "I"c, "I"c, "F"c), .Atomic = e.Atomic}
            End If
            Return Primary(p, b)
        End Function

        Private Shared Function Atom(s As String, t As Char) As Ex
            Return New Ex With {.Sql = s, .Ty = t, .Atomic = True}
        End Function

        Private Function Primary(ByRef p As Integer, b As Integer) As Ex
            Dim t = toks(p)
            Select Case t.Kind
                Case TK.Str : p += 1 : Return Atom(t.Text, "S"c)
                Case TK.Num : p += 1 : Return Atom(t.Text, If(t.Text.IndexOfAny(".eE".ToCharArray()) >= 0, "F"c, "I"c))
                Case TK.Param : p += 1 : Return Atom(t.Text, "U"c)
                Case TK.Op
                    If t.Text = "(" Then
                        Dim m = match(p), ity As Char
                        Dim inner = Seq(p + 1, m, ity)
                        p = m + 1
                        Return Atom("(" & inner & ")", ity)
                    End If
                    p += 1
                    Return Atom(t.Text, "U"c)
            End Select
            If t.Kind = TK.Ident AndAlso t.IsWord("case") Then Return CaseExpr(p)
            If t.Kind = TK.Ident AndAlso t.IsWord("null") Then p += 1 : Return Atom("NULL", "N"c)
            If t.Kind = TK.Ident AndAlso p + 1 < b AndAlso toks(p + 1).IsWord("(") Then Return FuncCall(p)
            Dim names As New List(Of Tok) From {t}
            p += 1
            While p + 1 < b AndAlso toks(p).IsWord(".")
                names.Add(toks(p + 1)) : p += 2
            End While
            If names.Count = 2 AndAlso names(0).Name.Equals("information_schema", StringComparison.OrdinalIgnoreCase) Then
                Return Atom("information_schema_" & names(1).Name.ToLowerInvariant(), "U"c)
            End If
            Return Atom(String.Join(".", names.Select(Function(x) x.Text)), If(names.Last().Text = "*", "U"c, colType(names.Last().Name)))
        End Function

        Private Function CaseExpr(ByRef p As Integer) As Ex
            Dim m = match(p)
            Dim sb As New Text.StringBuilder("CASE")
            Dim types As New List(Of Char)
            Dim i = p + 1, partStart = p + 1, isResult = False
            While i <= m
                If i = m OrElse toks(i).IsWord("when") OrElse toks(i).IsWord("then") OrElse toks(i).IsWord("else") Then
                    If i > partStart Then
                        Dim ty As Char
                        sb.Append(" ").Append(Seq(partStart, i, ty))
                        If isResult Then types.Add(ty)
                    End If
                    If i = m Then Exit While
                    sb.Append(" ").Append(toks(i).Text.ToUpperInvariant())
                    isResult = Not toks(i).IsWord("when")
                    i += 1 : partStart = i
                Else
                    i = If(IsOpen(i), match(i) + 1, i + 1)
                End If
            End While
            sb.Append(" END")
            p = m + 1
            Return Atom(sb.ToString(), Merge(types))
        End Function

        Private Shared Function Merge(types As IEnumerable(Of Char)) As Char
            Dim known = types.Where(Function(c) c <> "N"c).Distinct().ToList()
            If known.Count = 0 Then Return "N"c
            If known.Count = 1 Then Return known(0)
            If known.All(Function(c) IsNum(c)) Then Return "F"c
            Return "U"c
        End Function

        Private Function SplitArgs(a As Integer, b As Integer) As List(Of Integer())
            Dim r As New List(Of Integer()), s = a, i = a
            While i < b
                If toks(i).IsWord(",") Then r.Add({s, i}) : s = i + 1 : i += 1 Else i = If(IsOpen(i), match(i) + 1, i + 1)
            End While
            If b > a Then r.Add({s, b})
            Return r
        End Function

        Private Function Arg(r As Integer(), ByRef ty As Char) As String
            Return Seq(r(0), r(1), ty)
        End Function

        Private Function CastTo(x As Ex, typeToks As List(Of Tok), style As String) As Ex
            Dim tn = typeToks(0).Name.ToLowerInvariant()
            Dim nums = typeToks.Where(Function(k) k.Kind = TK.Num).Select(Function(k) CInt(k.Text)).ToList()
            Select Case tn
                Case "nvarchar", "varchar", "nchar", "char", "ntext", "text"
                    Dim s As String
                    If x.Ty = "D"c OrElse style IsNot Nothing Then
                        s = "tsql_convert_str(" & x.Sql & ", " & If(style, "0") & ")"
                    ElseIf x.Scale >= 0 Then
                        s = "tsql_decstr(" & x.Sql & ", " & x.Scale & ")"
                    Else
                        s = "tsql_str(" & x.Sql & ")"
                    End If
                    ' T-SQL: nvarchar/varchar without a length in CAST/CONVERT means 30 characters
                    Dim n = If(nums.Count > 0, nums(0), If(tn = "ntext" OrElse tn = "text", 0, 30))
                    If n > 0 Then s = "substr(" & s & ", 1, " & n & ")"
                    Return Atom(s, "S"c)
                Case "datetime", "smalldatetime", "date", "datetime2"
                    Return Atom("tsql_datetime(" & x.Sql & ")", "D"c)
                Case "float", "real", "double"
                    ' Both float and real become SQLite REAL, which is always 8-byte double
                    ' precision. In SQL Server Compact, real is single precision, so a value cast
                    ' to real keeps more digits here than it would there.
                    Return Atom("CAST(" & x.Sql & " AS REAL)", "F"c)
                Case "int", "integer", "bigint", "smallint", "tinyint"
                    ' SQLite INTEGER is 64-bit, so int, smallint and tinyint casts here never fail
                    ' on range. In SQL Server Compact, a value outside the 32-, 16- or 8-bit range
                    ' of the target type raises an overflow error.
                    Return Atom("CAST(" & x.Sql & " AS INTEGER)", "I"c)
                Case "decimal", "numeric", "money"
                    Dim sc = If(nums.Count > 1, nums(1), If(tn = "money", 4, 0))
                    ' round() in SQLite returns a floating-point value. A decimal or money result
                    ' here is therefore a binary double rounded to the scale, not SQL Server
                    ' Compact's exact fixed-point number. Only the scale is applied; the precision
                    ' is not checked.
                    Return New Ex With {.Sql = "round(" & x.Sql & ", " & sc & ")", .Ty = "F"c, .Scale = sc, .Atomic = True}
                Case "bit"
                    Return Atom("tsql_bit(" & x.Sql & ")", "B"c)
            End Select
            Return Atom("CAST(" & x.Sql & " AS " & String.Join(" ", typeToks.Select(Function(k) k.Text)) & ")", "U"c)
        End Function

        Private Function FuncCall(ByRef p As Integer) As Ex
            Dim name = toks(p).Text.ToLowerInvariant()
            Dim open = p + 1, close = match(open)
            p = close + 1
            Dim args = SplitArgs(open + 1, close)
            Dim tys(args.Count - 1) As Char
            Select Case name
                Case "cast"
                    Dim k = open + 1
                    While Not toks(k).IsWord("as") : k = If(IsOpen(k), match(k) + 1, k + 1) : End While
                    Dim inner = Segment(open + 1, k)   ' keeps Scale of a nested decimal cast
                    Return CastTo(inner, toks.GetRange(k + 1, close - k - 1), Nothing)
                Case "convert"
                    Dim tt As List(Of Tok) = toks.GetRange(args(0)(0), args(0)(1) - args(0)(0))
                    Dim x = Segment(args(1)(0), args(1)(1))
                    Dim style As String = If(args.Count > 2, Arg(args(2), tys(0)), Nothing)
                    Return CastTo(x, tt, style)
                Case "datediff", "dateadd", "datepart"
                    Dim rest = String.Join(", ", args.Skip(1).Select(Function(a, i) Arg(a, tys(i + 1))))
                    Return Atom("tsql_" & name & "('" & toks(args(0)(0)).Name.ToLowerInvariant() & "', " & rest & ")", If(name = "dateadd", "D"c, "I"c))
            End Select
            Dim argSql = args.Select(Function(a, i) Arg(a, tys(i))).ToList()
            Dim joined = String.Join(", ", argSql)
            Select Case name
                Case "len" : Return Atom("tsql_len(" & joined & ")", "I"c)
                Case "replicate" : Return Atom("tsql_replicate(" & joined & ")", "S"c)
                Case "log" : Return Atom(If(args.Count = 1, "ln(", "log(") & joined & ")", "F"c)
                Case "isnull" : Return Atom("ifnull(" & joined & ")", Merge(tys))
                Case "substring", "upper", "lower", "ltrim", "rtrim", "replace" : Return Atom(name & "(" & joined & ")", "S"c)
                Case "count" : Return Atom("count(" & joined & ")", "I"c)
                Case "coalesce", "nullif", "min", "max", "sum", "abs", "round" : Return Atom(name & "(" & joined & ")", Merge(tys))
                Case "power"
                    If tys.Length > 0 AndAlso tys(0) = "I"c Then Return Atom("CAST(power(" & joined & ") AS INTEGER)", "I"c)
                    Return Atom("power(" & joined & ")", "F"c)
                Case "floor", "ceiling", "sqrt", "exp", "sign" : Return Atom(name & "(" & joined & ")", "F"c)
            End Select
            Return Atom(toks(open - 1).Text & "(" & joined & ")", "U"c)
        End Function

        ' CREATE TABLE: char columns get COLLATE NOCASE; non-text columns get normalising triggers.
        Private Function CreateTable() As String
            Dim k = 2
            Dim tname = toks(k).Name
            Dim open = k + 1, close = match(open)
            Dim defs As New List(Of String)
            Dim normCols As New List(Of String), normSet As New List(Of String), normWhen As New List(Of String)
            For Each r In SplitArgs(open + 1, close)
                Dim parts = toks.GetRange(r(0), r(1) - r(0)).Select(Function(x) x.Text).ToList()
                If Not toks(r(0)).IsWord("constraint") Then
                    Dim col = toks(r(0)).Name, typ = toks(r(0) + 1).Name.ToLowerInvariant()
                    Dim afterType = r(0) + 2
                    If afterType < r(1) AndAlso toks(afterType).IsWord("(") Then afterType = match(afterType) + 1
                    Dim q = "[" & col & "]"
                    ' declared type kept verbatim and compact ("nvarchar(50)"): the reader and information_schema use it
                    Dim typeText = String.Concat(toks.GetRange(r(0) + 1, afterType - r(0) - 1).Select(Function(x) x.Text))
                    parts = New List(Of String) From {toks(r(0)).Text, typeText}
                    parts.AddRange(toks.GetRange(afterType, r(1) - afterType).Select(Function(x) x.Text))
                    afterType = r(0) + 2
                    ' Only the type name picks the column's treatment. A declared length or
                    ' decimal precision and scale stays in the column text but is not enforced,
                    ' because SQLite ignores it. SQL Server Compact instead refuses strings longer
                    ' than the declared length and rounds stored decimals to their scale.
                    Select Case typ
                        Case "nvarchar", "varchar", "nchar", "char", "ntext", "text"
                            parts.Insert(afterType - r(0), "COLLATE NOCASE")
                        Case "datetime", "smalldatetime", "date"
                            normCols.Add(q) : normSet.Add(q & "=tsql_datetime(" & q & ")")
                            normWhen.Add("(typeof(NEW." & q & ")<>'null' AND NEW." & q & " NOT GLOB '[0-9][0-9][0-9][0-9]-[0-1][0-9]-[0-3][0-9] [0-2][0-9]:[0-5][0-9]:[0-5][0-9]')")
                        Case "bit"
                            normCols.Add(q) : normSet.Add(q & "=tsql_bit(" & q & ")")
                            normWhen.Add("(typeof(NEW." & q & ")<>'null' AND NEW." & q & " NOT IN (0,1))")
                        Case "int", "integer", "bigint", "smallint", "tinyint"
                            normCols.Add(q) : normSet.Add(q & "=CAST(tsql_num(" & q & ") AS INTEGER)")
                            normWhen.Add("typeof(NEW." & q & ") IN ('text','real')")
                        ' For these columns the trigger only turns text into a number through
                        ' tsql_num. A real value written to a decimal(p,s) or money column keeps
                        ' all its digits here, where SQL Server Compact would round it to the
                        ' column's scale on the way in.
                        Case "float", "real", "decimal", "numeric", "money"
                            normCols.Add(q) : normSet.Add(q & "=tsql_num(" & q & ")")
                            normWhen.Add("typeof(NEW." & q & ")='text'")
                    End Select
                End If
                defs.Add(String.Join(" ", parts))
            Next
            If normCols.Count > 0 Then
                Dim body = " WHEN " & String.Join(" OR ", normWhen) & " BEGIN UPDATE [" & tname & "] SET " & String.Join(",", normSet) & " WHERE rowid=NEW.rowid; END"
                Triggers.Add("CREATE TRIGGER [tsqlnorm_i_" & tname & "] AFTER INSERT ON [" & tname & "]" & body)
                Triggers.Add("CREATE TRIGGER [tsqlnorm_u_" & tname & "] AFTER UPDATE OF " & String.Join(",", normCols) & " ON [" & tname & "]" & body)
            End If
            Return "CREATE TABLE [" & tname & "] (" & String.Join(", ", defs) & ")"
        End Function
    End Class

End Namespace
