' Stands for System.Data.OleDb.OleDbConnection (the Jet 4.0 OLE DB provider, which Mono lacks).
' The work is done by SQLite through Mono.Data.Sqlite: the "Data Source" of the connection string
' names the data file, a relative path being taken from the program's folder; Provider is ignored.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend ReadOnly SqliteConnection As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
            End Set
        End Property

        ' The "Data Source" part of the connection string, as given.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                Dim value As Object = Nothing
                builder.ConnectionString = _connectionString
                builder.TryGetValue("Data Source", value)
                Return CStr(value)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return SqliteConnection.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return SqliteConnection.State
            End Get
        End Property

        Public Overrides Sub Open()
            Dim builder As New DbConnectionStringBuilder()
            builder("Data Source") = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, DataSource)
            ' Guids are kept as text, as in the Jet Text(38) key columns.
            builder("BinaryGUID") = False
            SqliteConnection.ConnectionString = builder.ConnectionString
            SqliteConnection.Open()
        End Sub

        Public Overrides Sub Close()
            SqliteConnection.Close()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, SqliteConnection.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

End Namespace
