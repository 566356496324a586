' Stands in for SqlHelper, the data-access helper of Microsoft's Data Access Application Block:
' only the (connection string, CommandType, text, ParamArray SqlParameter()) overloads the program
' calls. It sits in the program's root namespace, where every form finds it.
Imports System.Data.SqlClient

Public NotInheritable Class SqlHelper

    ' The callers' arrays are larger than filled: Nothing slots are skipped. The caller's own
    ' parameter objects are attached, so OUTPUT values come back to them.
    Private Shared Function OpenCommand(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, ByVal commandParameters As SqlParameter()) As SqlCommand
        Dim cmd As New SqlCommand(commandText, New SqlConnection(connectionString))
        cmd.CommandType = commandType
        For Each p In commandParameters
            If p IsNot Nothing Then cmd.Parameters.Add(p)
        Next
        cmd.Connection.Open()
        Return cmd
    End Function

    Public Shared Function ExecuteNonQuery(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters As SqlParameter()) As Integer
        Dim cmd = OpenCommand(connectionString, commandType, commandText, commandParameters)
        Using cmd.Connection
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Shared Function ExecuteScalar(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters As SqlParameter()) As Object
        Dim cmd = OpenCommand(connectionString, commandType, commandText, commandParameters)
        Using cmd.Connection
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Shared Function ExecuteDataset(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters As SqlParameter()) As DataSet
        Dim cmd = OpenCommand(connectionString, commandType, commandText, commandParameters)
        Dim ds As New DataSet
        Using cmd.Connection
            Call New SqlDataAdapter(cmd).Fill(ds)
        End Using
        Return ds
    End Function

    ' The rows are read at once and the connection closed: callers read on while running other
    ' commands and never close their readers, which would otherwise use up the connection pool.
    Public Shared Function ExecuteReader(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters As SqlParameter()) As SqlDataReader
        Return New SqlDataReader(ExecuteDataset(connectionString, commandType, commandText, commandParameters).Tables(0).CreateDataReader())
    End Function
End Class
