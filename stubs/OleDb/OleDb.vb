' Stand-in for the Jet engine behind System.Data.OleDb, which Mono does not implement.
' Compiled into the program off Windows only: these classes take the place of the framework's
' OleDb types, with only the members that the program calls, and hand the SQL on to SQLite
' (Mono.Data.Sqlite). A tpData.mdb on this machine is a SQLite file.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Double] = 5
    End Enum

    Public Class OleDbConnection
        Private _connectionString As String
        Friend ReadOnly Sqlite As New SqliteConnection

        ''' <summary>
        ''' The Data Source of the OleDb string, backslashes turned to "/", opens as a SQLite file.
        ''' A missing file fails as it does under Jet, rather than making an empty database.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                Dim builder As New DbConnectionStringBuilder
                builder.ConnectionString = value
                Sqlite.ConnectionString = "Data Source=" & CStr(builder("Data Source")).Replace("\", "/") & ";FailIfMissing=True"
                _connectionString = value
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
        End Sub

        Public Property Value As Object
    End Class

    Public Class OleDbCommand
        Public ReadOnly Property Connection As OleDbConnection
        Public ReadOnly Property CommandText As String
        Public ReadOnly Property Parameters As New List(Of OleDbParameter)

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' The same command for SQLite; the ? parameters bind in order, as under OleDb.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each parameter As OleDbParameter In Parameters
                command.Parameters.Add(New SqliteParameter With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite())
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class

End Namespace
