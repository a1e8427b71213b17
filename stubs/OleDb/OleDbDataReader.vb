' Stands for System.Data.OleDb.OleDbDataReader: reads the rows of a SQLite query.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Not a DbDataReader here, unlike the library, and has only these members.
    ''' </summary>
    Public Class OleDbDataReader

        Private ReadOnly _reader As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            _reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Function GetString(ordinal As Integer) As String
            Return _reader.GetString(ordinal)
        End Function

        Public Sub Close()
            _reader.Close()
        End Sub
    End Class

End Namespace
