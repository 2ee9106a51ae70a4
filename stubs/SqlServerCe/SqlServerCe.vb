' Stand-in for System.Data.SqlServerCe (SQL Server Compact, Windows native code): only the members the program calls.
' Its work comes with issue 3; until then each member throws.
Namespace Global.System.Data.SqlServerCe

    Public Class SqlCeConnection
        Public Property ConnectionString As String
        Public ReadOnly Property State As ConnectionState
            Get
                Return ConnectionState.Closed
            End Get
        End Property
        Public Sub Open()
            Throw New NotImplementedException("see issue 3")
        End Sub
        Public Sub Close()
        End Sub
    End Class

    Public Class SqlCeEngine
        Public Property LocalConnectionString As String
        Public Sub CreateDatabase()
            Throw New NotImplementedException("see issue 3")
        End Sub
    End Class

    Public Enum ResultSetOptions
        None = 0
        Updatable = 2
    End Enum

    Public Class SqlCeTransaction
    End Class

    Public Class SqlCeException
        Inherits Exception
    End Class

    Public Class SqlCeCommand
        Implements IDisposable
        Public Property Connection As SqlCeConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType
        Public Property Transaction As SqlCeTransaction
        Public ReadOnly Property Parameters As New List(Of SqlCeParameter)
        Public Function ExecuteNonQuery() As Integer
            Throw New NotImplementedException("see issue 3")
        End Function
        Public Function ExecuteResultSet(ByVal options As ResultSetOptions) As SqlCeResultSet
            Throw New NotImplementedException("see issue 3")
        End Function
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Public Property SelectCommand As SqlCeCommand
        Public Property InsertCommand As SqlCeCommand
        Public Property UpdateCommand As SqlCeCommand
        Public Property DeleteCommand As SqlCeCommand
        Public ReadOnly Property TableMappings As New Common.DataTableMappingCollection
        Public Function Fill(ByVal table As DataTable) As Integer
            Throw New NotImplementedException("see issue 3")
        End Function
        Public Function Update(ByVal table As DataTable) As Integer
            Throw New NotImplementedException("see issue 3")
        End Function
        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Throw New NotImplementedException("see issue 3")
        End Function
        Public Function Update(ByVal rows() As DataRow) As Integer
            Throw New NotImplementedException("see issue 3")
        End Function
    End Class

    Public Class SqlCeParameter
        Public Property Value As Object
        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Throw New NotImplementedException("see issue 3")
        End Sub
    End Class

    Public Class SqlCeResultSet
        Public Function CreateRecord() As SqlCeUpdatableRecord
            Throw New NotImplementedException("see issue 3")
        End Function
        Public Sub Insert(ByVal record As SqlCeUpdatableRecord)
            Throw New NotImplementedException("see issue 3")
        End Sub
    End Class

    Public Class SqlCeUpdatableRecord
        Public Function GetOrdinal(ByVal name As String) As Integer
            Throw New NotImplementedException("see issue 3")
        End Function
        Public Sub SetString(ByVal ordinal As Integer, ByVal value As String)
            Throw New NotImplementedException("see issue 3")
        End Sub
    End Class

End Namespace
