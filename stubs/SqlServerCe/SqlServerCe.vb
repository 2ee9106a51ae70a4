' Stand-in for System.Data.SqlServerCe (SQL Server Compact, Windows native code): only the members the program and its
' TableAdapters call. The .sdf file named in the connection string is a SQLite file, reached through Mono.Data.Sqlite;
' the T-SQL the program sends is translated by TsqlTranslator (TsqlTranslator.vb) and runs with the help of the SQLite
' functions in TsqlFunctions.vb.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits Common.DbConnection

        Private inner As SqliteConnection
        Private connString As String = ""
        Private types As Dictionary(Of String, Char)
        Private ReadOnly translations As New Dictionary(Of String, TsqlTranslator.Result)

        Shared Sub New()
            TsqlFunctions.RegisterAll()
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return connString
            End Get
            Set(value As String)
                connString = If(value, "")
            End Set
        End Property

        ' The file the connection string names: |DataDirectory| filled in, backslashes made the machine's own
        ' (MONO_IOMAP does not reach the native SQLite library).
        Friend Shared Function FilePath(connectionString As String) As String
            Dim b As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim src = CStr(b("Data Source"))
            Dim dir = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            src = src.Replace("|DataDirectory|", If(dir, ""))
            Return src.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function

        Public Overrides Sub Open()
            If inner IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim path = FilePath(connString)
            If Not IO.File.Exists(path) Then Throw New SqlCeException("The database file cannot be found. Check the path to the database. [ Data Source = " & path & " ]")
            inner = OpenFile(path)
            Try
                Using cmd = inner.CreateCommand()
                    cmd.CommandText = TsqlFunctions.ConnectionSetup
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                inner.Dispose() : inner = Nothing
                Throw New SqlCeException(ex.Message, ex)
            End Try
        End Sub

        Friend Shared Function OpenFile(path As String) As SqliteConnection
            Dim c As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = path, .Pooling = False}.ConnectionString)
            c.Open()
            Return c
        End Function

        Public Overrides Sub Close()
            If inner Is Nothing Then Return
            inner.Dispose()
            inner = Nothing
            types = Nothing
            translations.Clear()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
                Return inner
            End Get
        End Property

        ' Translation of one statement, cached until the next DDL changes the column types it was based on.
        Friend Function Translate(sql As String) As TsqlTranslator.Result
            Dim r As TsqlTranslator.Result = Nothing
            If translations.TryGetValue(sql, r) Then Return r
            r = New TsqlTranslator(AddressOf ColumnType).Translate(sql)
            If translations.Count > 2000 Then translations.Clear()
            If Not r.IsDdl Then translations(sql) = r
            Return r
        End Function

        Friend Sub SchemaChanged()
            types = Nothing
            translations.Clear()
        End Sub

        ' Type class (S, I, F, B, D; U when unknown or declared differently in two tables) of a column name.
        Private Function ColumnType(name As String) As Char
            If types Is Nothing Then
                ' the integer columns of the information_schema views (their other columns are text)
                types = New Dictionary(Of String, Char)(StringComparer.OrdinalIgnoreCase) From {{"ORDINAL_POSITION", "I"c}, {"CHARACTER_MAXIMUM_LENGTH", "I"c}}
                Using cmd = Sqlite.CreateCommand()
                    cmd.CommandText = "SELECT p.name, p.type FROM main.sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type='table'"
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            Dim n = rd.GetString(0), t = TsqlTranslator.TypeClass(If(rd.IsDBNull(1), "", rd.GetString(1))), known As Char
                            If types.TryGetValue(n, known) AndAlso known <> t Then t = "U"c
                            types(n) = t
                        End While
                    End Using
                End Using
            End If
            Dim c As Char
            Return If(types.TryGetValue(name, c), c, "U"c)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            ' The isolationLevel argument is ignored, and the SQLite transaction starts at its own
            ' default level. SQL Server Compact applies the level that is asked for.
            Return New SqlCeTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New SqlCeCommand With {.Connection = Me}
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return FilePath(connString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "4.0"
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeEngine
        Public Property LocalConnectionString As String

        ' Makes an empty database file; SQL Server Compact refuses to overwrite one.
        Public Sub CreateDatabase()
            Dim path = SqlCeConnection.FilePath(LocalConnectionString)
            If IO.File.Exists(path) Then Throw New SqlCeException("The database file already exists. [ Data Source = " & path & " ]")
            Try
                Using c = SqlCeConnection.OpenFile(path), cmd = c.CreateCommand()
                    cmd.CommandText = "PRAGMA user_version=1"
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw New SqlCeException(ex.Message, ex)
            End Try
        End Sub
    End Class

    Public Class SqlCeTransaction
        Inherits Common.DbTransaction

        Private ReadOnly conn As SqlCeConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As SqlCeConnection, transaction As SqliteTransaction)
            conn = connection
            Inner = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
            Get
                Return conn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    ''' <summary>
    ''' This stub carries only a message and an inner exception. The library's SqlCeException also
    ''' exposes an Errors collection and a NativeError code.
    ''' </summary>
    Public Class SqlCeException
        Inherits Common.DbException

        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    ''' <summary>
    ''' This stub has only None and Updatable. The library's enum also has the Scrollable, Sensitive
    ''' and Insensitive flags.
    ''' </summary>
    Public Enum ResultSetOptions
        None = 0
        Updatable = 2
    End Enum

    Public Class SqlCeCommand
        Inherits Common.DbCommand

        Private conn As SqlCeConnection
        Private ReadOnly params As New SqlCeParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Transaction As SqlCeTransaction

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return conn
            End Get
            Set(value As SqlCeConnection)
                conn = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return params
            End Get
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return conn
            End Get
            Set(value As Common.DbConnection)
                conn = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As Common.DbTransaction)
                Transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return params
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New SqlCeParameter()
        End Function

        ' The translated statement as a SQLite command, parameters copied as SQLite stores them.
        Private Function ToSqlite(ByRef r As TsqlTranslator.Result) As SqliteCommand
            If conn Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            Try
                r = conn.Translate(CommandText)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidOperationException
                Throw New SqlCeException("There was an error parsing the query. [ " & ex.Message & " ]", ex)
            End Try
            Dim cmd = conn.Sqlite.CreateCommand()
            cmd.CommandText = r.Sql
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Inner
            For Each p As SqlCeParameter In params
                Dim v = p.Value
                If v Is Nothing Then v = DBNull.Value
                If TypeOf v Is Boolean Then v = If(CBool(v), 1L, 0L)
                If TypeOf v Is DateTime Then v = CDate(v).ToString(TsqlFunctions.CanonFmt, TsqlFunctions.Inv)
                cmd.Parameters.Add(New SqliteParameter(p.ParameterName, v))
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim r As TsqlTranslator.Result = Nothing
            Using cmd = ToSqlite(r)
                Try
                    Dim n = cmd.ExecuteNonQuery()
                    For Each t In r.Triggers
                        cmd.CommandText = t
                        cmd.ExecuteNonQuery()
                    Next
                    Return n
                Catch ex As SqliteException
                    Throw New SqlCeException(ex.Message, ex)
                Finally
                    If r.IsDdl Then conn.SchemaChanged()
                End Try
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Dim r As TsqlTranslator.Result = Nothing
            Dim cmd = ToSqlite(r)
            Try
                Return New SqlCeDataReader(cmd, cmd.ExecuteReader(), r.ResultTypes)
            Catch ex As SqliteException
                cmd.Dispose()
                Throw New SqlCeException(ex.Message, ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using rd = ExecuteReader()
                Return If(rd.Read(), rd.GetValue(0), Nothing)
            End Using
        End Function

        ' TableDirect: the command text names a table whose rows are inserted through SqlCeUpdatableRecord.
        Public Function ExecuteResultSet(options As ResultSetOptions) As SqlCeResultSet
            ' This stub ignores both options and CommandType and returns a set that can only
            ' create records and insert them. The library's SqlCeResultSet can also read, scroll
            ' and update rows when it is opened with Scrollable or Updatable.
            Return New SqlCeResultSet(Me, CommandText)
        End Function

        ''' <summary>
        ''' This stub's Prepare does nothing, because each execution builds a fresh SQLite command
        ''' from the cached translation. The library compiles the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub
    End Class

    ' Rows of a SQLite reader, typed as SQL Server Compact types them: int Int32, float Double, bit Boolean,
    ' datetime DateTime, character types String; computed columns by the translator's static type.
    Friend Class SqlCeDataReader
        Inherits Common.DbDataReader

        Private ReadOnly cmd As SqliteCommand
        Private ReadOnly rd As SqliteDataReader
        Private ReadOnly fieldTypes As Type()
        Private pending As Boolean   ' the first row, read ahead to type the columns, is not yet handed out

        Friend Sub New(command As SqliteCommand, reader As SqliteDataReader, resultTypes As List(Of Char))
            cmd = command
            rd = reader
            ' The first row is read here, before the caller's first Read call, so that columns
            ' whose class is unknown ("U" or "N") can be typed from that row's value: for example,
            ' a computed column whose first value is 2.5 becomes Double, and every later value is
            ' converted to Double by ToType. If that first value is NULL, or there is no row, the
            ' column falls back to String. The library types each column from its declared schema,
            ' not from the data.
            pending = Wrap(Function() rd.Read())
            fieldTypes = New Type(rd.FieldCount - 1) {}
            For i = 0 To rd.FieldCount - 1
                Dim t = If(resultTypes.Count = rd.FieldCount, resultTypes(i), "U"c)
                If t = "U"c OrElse t = "N"c Then t = TsqlTranslator.TypeClass(rd.GetDataTypeName(i))
                If (t = "U"c OrElse t = "N"c) AndAlso pending AndAlso Not rd.IsDBNull(i) Then
                    Dim v = rd.GetValue(i)
                    t = If(TypeOf v Is String, "S"c, If(TypeOf v Is Double, "F"c, "I"c))
                End If
                fieldTypes(i) = TypeOfClass(t)
            Next
        End Sub

        Private Shared Function TypeOfClass(t As Char) As Type
            Select Case t
                Case "I"c : Return GetType(Integer)
                Case "F"c : Return GetType(Double)
                Case "B"c : Return GetType(Boolean)
                Case "D"c : Return GetType(DateTime)
            End Select
            Return GetType(String)
        End Function

        Private Shared Function Wrap(Of T)(f As Func(Of T)) As T
            Try
                Return f()
            Catch ex As SqliteException
                Throw New SqlCeException(ex.Message, ex)
            End Try
        End Function

        Public Overrides Function Read() As Boolean
            If pending Then pending = False : Return True
            Return Wrap(Function() rd.Read())
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return TsqlFunctions.ToType(rd.GetValue(ordinal), fieldTypes(ordinal))
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return fieldTypes(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return rd.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return rd.GetOrdinal(name)
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return fieldTypes.Length
            End Get
        End Property

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return rd.IsDBNull(ordinal)
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function NextResult() As Boolean
            Return False
        End Function

        Public Overrides Sub Close()
            rd.Close()
            cmd.Dispose()
        End Sub

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return rd.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return rd.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return rd.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            ' This stub returns CLR type names such as "Int32" or "String". The library reports
            ' SQL Server type names such as "int" or "nvarchar".
            Return fieldTypes(ordinal).Name
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            ' This stub's GetSchemaTable throws, whereas the library returns a table that
            ' describes each column.
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New Common.DbEnumerator(Me)
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return rd.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return rd.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return rd.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits Common.DbParameter

        Private type As SqlDbType = SqlDbType.NVarChar

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                Return type
            End Get
            Set(value As SqlDbType)
                type = value
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                ' Only Bit, Float, Int and DateTime keep their type in either direction, and every
                ' other type reads and writes as String/NVarChar. The library maps the other types
                ' to their own counterparts, for example Int64 to BigInt and Decimal to Decimal.
                Select Case type
                    Case SqlDbType.Bit : Return DbType.Boolean
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.DateTime : Return DbType.DateTime
                End Select
                Return DbType.String
            End Get
            Set(value As DbType)
                Select Case value
                    Case DbType.Boolean : type = SqlDbType.Bit
                    Case DbType.Double : type = SqlDbType.Float
                    Case DbType.Int32 : type = SqlDbType.Int
                    Case DbType.DateTime : type = SqlDbType.DateTime
                    Case Else : type = SqlDbType.NVarChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            type = SqlDbType.NVarChar
        End Sub

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
    End Class

    Public Class SqlCeParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly items As New List(Of SqlCeParameter)

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            items.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            items.Add(CType(value, SqlCeParameter))
            Return items.Count - 1
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return items(index)
            End Get
            Set(value As SqlCeParameter)
                items(index) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(value As Object) As Boolean
            Return items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overloads Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(value As Object) As Integer
            Return items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overloads Overrides Function IndexOf(parameterName As String) As Integer
            Return items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(index As Integer) As Common.DbParameter
            Return items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(parameterName As String) As Common.DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(index As Integer, value As Common.DbParameter)
            items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(parameterName As String, value As Common.DbParameter)
            items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    ' Fill and Update come from DbDataAdapter; the commands are the ones the caller sets.
    Public Class SqlCeDataAdapter
        Inherits Common.DbDataAdapter

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' TableDirect result set, used for inserting: each Insert writes the record's set fields as one row.
    Public Class SqlCeResultSet
        Private ReadOnly cmd As SqlCeCommand
        Private ReadOnly table As String

        Friend Sub New(command As SqlCeCommand, tableName As String)
            cmd = command
            table = tableName
        End Sub

        Public Function CreateRecord() As SqlCeUpdatableRecord
            Dim names As New List(Of String)
            Using c = cmd.Connection.Sqlite.CreateCommand()
                c.CommandText = "SELECT name FROM pragma_table_info(@t) ORDER BY cid"
                c.Parameters.Add(New SqliteParameter("@t", table))
                Using rd = c.ExecuteReader()
                    While rd.Read()
                        names.Add(rd.GetString(0))
                    End While
                End Using
            End Using
            If names.Count = 0 Then Throw New SqlCeException("The specified table does not exist. [ " & table & " ]")
            Return New SqlCeUpdatableRecord(names)
        End Function

        Public Sub Insert(record As SqlCeUpdatableRecord)
            Dim cols As New List(Of String), vals As New List(Of String)
            Dim ins As New SqlCeCommand With {.Connection = cmd.Connection, .Transaction = cmd.Transaction}
            For i = 0 To record.Names.Count - 1
                If record.IsSet(i) Then
                    cols.Add("[" & record.Names(i) & "]")
                    vals.Add("@p" & i)
                    ins.Parameters.Add(New SqlCeParameter With {.ParameterName = "@p" & i, .Value = record.Values(i)})
                End If
            Next
            ins.CommandText = "INSERT INTO [" & table & "] (" & String.Join(",", cols) & ") VALUES (" & String.Join(",", vals) & ")"
            ins.ExecuteNonQuery()
        End Sub

        ' Each Insert runs its own command, so nothing stays open to release.
        Public Sub Close()
        End Sub
    End Class

    Public Class SqlCeUpdatableRecord
        Friend ReadOnly Names As List(Of String)
        Friend ReadOnly Values As Object()
        Friend ReadOnly IsSet As Boolean()

        Friend Sub New(columnNames As List(Of String))
            Names = columnNames
            Values = New Object(columnNames.Count - 1) {}
            IsSet = New Boolean(columnNames.Count - 1) {}
        End Sub

        Public Function GetOrdinal(name As String) As Integer
            Dim i = Names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        ''' <summary>
        ''' This stub offers only SetString, so records can be filled only with strings. The
        ''' library's SqlCeUpdatableRecord also has typed setters such as SetInt32 and SetValue.
        ''' </summary>
        Public Sub SetString(ordinal As Integer, value As String)
            Values(ordinal) = value
            IsSet(ordinal) = True
        End Sub
    End Class

End Namespace
