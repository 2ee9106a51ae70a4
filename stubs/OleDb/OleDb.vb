' Stand-in for System.Data.OleDb with the Excel OLE DB provider (Windows native code): only the members the program calls.
' Its work comes with issue 4; until then each member throws.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Public Sub Open()
            Throw New NotImplementedException("see issue 4")
        End Sub
        Public Sub Close()
        End Sub
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            Throw New NotImplementedException("see issue 4")
        End Function
    End Class

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Function ExecuteNonQuery() As Integer
            Throw New NotImplementedException("see issue 4")
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Sub New(ByVal selectCommandText As String, ByVal connection As OleDbConnection)
        End Sub
        Public Function Fill(ByVal table As DataTable) As Integer
            Throw New NotImplementedException("see issue 4")
        End Function
    End Class

    Public Class OleDbError
        Public Property Message As String
    End Class

    Public Class OleDbException
        Inherits Exception
        Public ReadOnly Property Errors As New List(Of OleDbError)
    End Class

End Namespace
