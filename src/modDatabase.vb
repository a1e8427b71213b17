Module modDatabase

    ''' <summary>
    ''' Makes the data file named by the connection string from zenlerex.sql (beside the program)
    ''' when it does not exist yet. A relative data file is taken from the program's folder.
    ''' </summary>
    Public Sub CreateDatabaseIfMissing()
        Dim connection As New OleDb.OleDbConnection(My.Settings.zenlerexConnectionString)
        Dim dataFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, connection.DataSource)

        If IO.File.Exists(dataFile) Then Exit Sub

        Dim schema As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "zenlerex.sql"))
        Dim command As New OleDb.OleDbCommand(schema, connection)
        connection.Open()
        command.ExecuteNonQuery()
        connection.Close()
    End Sub

End Module
