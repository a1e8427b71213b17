' Stands for System.Data.OleDb.OleDbParameter: a value bound by position; its OleDbType sets the
' DbType the value is bound to SQLite with.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Leaves DbType as Object, whereas the library infers the type from the value.
        ''' </summary>
        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.ParameterName = parameterName
            Me.DbType = ToDbType(dbType)
            Me.Size = size
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

        Private Shared Function ToDbType(type As OleDbType) As DbType
            Select Case type
                Case OleDbType.SmallInt
                    Return DbType.Int16
                Case OleDbType.Integer
                    Return DbType.Int32
                Case OleDbType.Double
                    Return DbType.Double
                Case OleDbType.Date
                    Return DbType.DateTime
                Case OleDbType.Boolean
                    Return DbType.Boolean
                Case OleDbType.UnsignedTinyInt
                    Return DbType.Byte
                ' Every OleDbType not listed, such as Currency or Guid, binds as String here,
                ' whereas the library maps them to Decimal and Guid.
                Case Else
                    Return DbType.String
            End Select
        End Function
    End Class

End Namespace
