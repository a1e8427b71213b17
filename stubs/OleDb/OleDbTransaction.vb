' Stands for System.Data.OleDb.OleDbTransaction: a transaction of the SQLite connection behind an
' OleDbConnection.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Passes the isolation level, commit and rollback straight to the wrapped SQLite transaction.
    ''' </summary>
    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly SqliteTransaction As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, transaction As SqliteTransaction)
            _connection = connection
            SqliteTransaction = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return SqliteTransaction.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            SqliteTransaction.Commit()
        End Sub

        Public Overrides Sub Rollback()
            SqliteTransaction.Rollback()
        End Sub
    End Class

End Namespace
