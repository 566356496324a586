' Stands in for System.Data.SqlClient, SQL Server's data provider: each type hands on to its
' MySqlConnector counterpart, talking to the MariaDB server that stands in for SQL Server
' (sql_mode MSSQL). Only the members the program calls. CommandText is rewritten where MariaDB
' lacks the T-SQL: SELECT TOP n, the cast(floor(cast(x as float)) as datetime) date stripping and
' 'M/d/yyyy' date literals.
Imports System.Text.RegularExpressions
Imports MySqlConnector

Namespace Global.System.Data.SqlClient

    Public Class SqlConnection
        Implements IDisposable
        Friend C As New MySqlConnection

        Public Sub New()
        End Sub
        Public Sub New(ByVal connectionString As String)
            C.ConnectionString = connectionString
        End Sub
        Public Property ConnectionString As String
            Get
                Return C.ConnectionString
            End Get
            Set(ByVal value As String)
                C.ConnectionString = value
            End Set
        End Property
        Public ReadOnly Property State As ConnectionState
            Get
                Return C.State
            End Get
        End Property
        Public Sub Open()
            C.Open()
        End Sub
        Public Sub Close()
            C.Close()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            C.Dispose()
        End Sub
        ' A TableAdapterManager's UpdateAll runs its adapters in one transaction.
        Public Function BeginTransaction() As SqlTransaction
            Return New SqlTransaction(C.BeginTransaction())
        End Function
    End Class

    Public Class SqlTransaction
        Friend T As MySqlTransaction

        Friend Sub New(ByVal transaction As MySqlTransaction)
            T = transaction
        End Sub
        Public Sub Commit()
            T.Commit()
        End Sub
        Public Sub Rollback()
            T.Rollback()
        End Sub
    End Class

    Public Class SqlCommand
        Implements IDisposable
        Friend C As New MySqlCommand
        Private cn As SqlConnection
        Private tr As SqlTransaction
        Private ps As New SqlParameterCollection(C)

        Public Sub New()
            ' A TableAdapter's INSERT/UPDATE batch ends with a SELECT that refreshes the row.
            C.UpdatedRowSource = UpdateRowSource.Both
        End Sub
        Public Sub New(ByVal text As String, ByVal connection As SqlConnection)
            Me.New()
            CommandText = text
            Me.Connection = connection
        End Sub
        Public Property Connection As SqlConnection
            Get
                Return cn
            End Get
            Set(ByVal value As SqlConnection)
                cn = value
                C.Connection = If(value Is Nothing, Nothing, value.C)
            End Set
        End Property
        Public Property Transaction As SqlTransaction
            Get
                Return tr
            End Get
            Set(ByVal value As SqlTransaction)
                tr = value
                C.Transaction = If(value Is Nothing, Nothing, value.T)
            End Set
        End Property
        Public Property CommandText As String
            Get
                ' This gives back the rewritten text rather than the text that was set, unlike
                ' SqlClient, which keeps CommandText unchanged.
                Return C.CommandText
            End Get
            Set(ByVal value As String)
                C.CommandText = Rewrite(value)
            End Set
        End Property
        Public Property CommandType As CommandType
            Get
                Return C.CommandType
            End Get
            Set(ByVal value As CommandType)
                C.CommandType = value
            End Set
        End Property
        Public ReadOnly Property Parameters As SqlParameterCollection
            Get
                Return ps
            End Get
        End Property
        Public Function ExecuteNonQuery() As Integer
            Return C.ExecuteNonQuery()
        End Function
        Public Function ExecuteScalar() As Object
            Return C.ExecuteScalar()
        End Function
        Public Sub Dispose() Implements IDisposable.Dispose
            C.Dispose()
        End Sub

        Private Shared Function Rewrite(ByVal sql As String) As String
            If sql Is Nothing Then Return sql
            ' Only a TOP that opens the whole statement becomes LIMIT, and trailing blanks and
            ' semicolons are dropped: "select top 5 * from t;" becomes "select * from t LIMIT 5".
            ' A TOP inside a subquery, or after anything before the first select, reaches MariaDB
            ' unchanged.
            Dim m = Regex.Match(sql, "^\s*select\s+top\s+(\d+)\s+(.*?)[\s;]*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then sql = "select " & m.Groups(2).Value & " LIMIT " & m.Groups(1).Value
            sql = Regex.Replace(sql, "cast\s*\(\s*floor\s*\(\s*cast\s*\((.+?)\s+as\s+float\s*\)\s*\)\s*as\s+datetime\s*\)", "cast($1 as date)", RegexOptions.IgnoreCase)
            ' Each quoted n/n/nnnn text is read as month/day/year, and month and day are padded to
            ' two digits. Any string value of that shape is rewritten too, where SqlClient would
            ' send it as written.
            Return Regex.Replace(sql, "'(\d{1,2})/(\d{1,2})/(\d{4})'", Function(d) String.Format("'{0}-{1:00}-{2:00}'", d.Groups(3).Value, CInt(d.Groups(1).Value), CInt(d.Groups(2).Value)))
        End Function
    End Class

    Public Class SqlParameterCollection
        Private L As MySqlParameterCollection
        Private P As New List(Of SqlParameter)

        Friend Sub New(ByVal command As MySqlCommand)
            L = command.Parameters
        End Sub
        Public Function Add(ByVal value As SqlParameter) As SqlParameter
            L.Add(value.P)
            P.Add(value)
            Return value
        End Function
        Public Sub AddRange(ByVal values As SqlParameter())
            For Each v In values
                Add(v)
            Next
        End Sub
        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As SqlParameter
            Return Add(New SqlParameter(name, value))
        End Function
        Default Public ReadOnly Property Item(ByVal index As Integer) As SqlParameter
            Get
                Return P(index)
            End Get
        End Property
    End Class

    ' The SqlDbType is left out: MySqlConnector sends each value as its own type.
    Public Class SqlParameter
        Friend P As New MySqlParameter

        Public Sub New(ByVal name As String, ByVal value As Object)
            P.ParameterName = name
            P.Value = value
        End Sub
        Public Sub New(ByVal name As String, ByVal type As SqlDbType)
            P.ParameterName = name
        End Sub
        Public Sub New(ByVal name As String, ByVal type As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object, ByVal xmlSchemaCollectionDatabase As String, ByVal xmlSchemaCollectionOwningSchema As String, ByVal xmlSchemaCollectionName As String)
            ' Size, precision, scale and the three XML schema arguments are dropped here, unlike
            ' SqlClient, which keeps them on the parameter.
            P.ParameterName = name
            P.Direction = direction
            P.SourceColumn = sourceColumn
            P.SourceVersion = sourceVersion
            P.SourceColumnNullMapping = sourceColumnNullMapping
            P.Value = value
        End Sub
        Public Property Direction As ParameterDirection
            Get
                Return P.Direction
            End Get
            Set(ByVal value As ParameterDirection)
                P.Direction = value
            End Set
        End Property
        Public Property Value As Object
            Get
                Return P.Value
            End Get
            Set(ByVal value As Object)
                P.Value = value
            End Set
        End Property
    End Class

    ' Reads the rows SqlHelper.ExecuteReader fetched.
    Public Class SqlDataReader
        Private R As DataTableReader

        Friend Sub New(ByVal reader As DataTableReader)
            R = reader
        End Sub
        Public Function Read() As Boolean
            Return R.Read()
        End Function
        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return R(name)
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return R(i)
            End Get
        End Property
        Public ReadOnly Property FieldCount As Integer
            Get
                Return R.FieldCount
            End Get
        End Property
        Public Function GetName(ByVal i As Integer) As String
            Return R.GetName(i)
        End Function
        Public Function IsDBNull(ByVal i As Integer) As Boolean
            Return R.IsDBNull(i)
        End Function
        Public Sub Close()
            R.Close()
        End Sub
    End Class

    ' Fill and Update are DbDataAdapter's own, run on the MySqlConnector commands inside.
    Public Class SqlDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter
        Private s, i, u, d As SqlCommand

        Public Sub New()
        End Sub
        Public Sub New(ByVal selectCommand As SqlCommand)
            Me.SelectCommand = selectCommand
        End Sub
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            SelectCommand = New SqlCommand(selectCommandText, New SqlConnection(selectConnectionString))
        End Sub
        Public Shadows Property SelectCommand As SqlCommand
            Get
                Return s
            End Get
            Set(ByVal value As SqlCommand)
                s = value
                ' Setting Nothing throws here because value.C is read; SqlClient's adapter accepts
                ' Nothing.
                MyBase.SelectCommand = value.C
            End Set
        End Property
        Public Shadows Property InsertCommand As SqlCommand
            Get
                Return i
            End Get
            Set(ByVal value As SqlCommand)
                i = value
                MyBase.InsertCommand = value.C
            End Set
        End Property
        Public Shadows Property UpdateCommand As SqlCommand
            Get
                Return u
            End Get
            Set(ByVal value As SqlCommand)
                u = value
                MyBase.UpdateCommand = value.C
            End Set
        End Property
        Public Shadows Property DeleteCommand As SqlCommand
            Get
                Return d
            End Get
            Set(ByVal value As SqlCommand)
                d = value
                MyBase.DeleteCommand = value.C
            End Set
        End Property
    End Class

End Namespace
