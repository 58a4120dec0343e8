' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which only Windows has: compiled
' in where the OS is not Windows, it hands the work on to SQLite through Mono.Data.Sqlite, on the
' file that the connection string's Data Source names, and makes SQLite take Jet's SQL.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Sqlite = New SqliteConnection("Data Source=" & CStr(builder("Data Source")))
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As SqliteCommand

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            Sqlite = New SqliteCommand(JetToSqlite(sql), connection.Sqlite)
            Parameters = New OleDbParameterCollection(Sqlite)
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection

        ''' <summary>
        ''' Jet compares text without regard to case, and takes a table name before the column after Set.
        ''' </summary>
        Private Shared Function JetToSqlite(ByVal sql As String) As String
            sql = Regex.Replace(sql, "'(?:[^']|'')*'", "$0 COLLATE NOCASE")
            Return Regex.Replace(sql, "\bSet\s+\w+\.", "Set ", RegexOptions.IgnoreCase)
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly m_Command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            m_Command = command
        End Sub

        ''' <summary>
        ''' Like OLE DB, binds the ? placeholders by position: the name is not used.
        ''' </summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            m_Command.Parameters.Add(New SqliteParameter() With {.Value = value})
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly m_Adapter As SqliteDataAdapter

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            m_Adapter = New SqliteDataAdapter(New OleDbCommand(sql, connection).Sqlite)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return m_Adapter.Fill(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' Jet's Mid(string, start, length), counted from 1.
    ''' </summary>
    <SqliteFunction(Name:="mid", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Public Class JetMid
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return Mid(args(0), args(1), args(2))
        End Function
    End Class

End Namespace
