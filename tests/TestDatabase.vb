<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test gets its own Database1.sdf, made from a shipped schema in a new folder that |DataDirectory| names.
Module TestDatabase
    Sub Make(ByVal schemaFile As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim connection As New SqlCeConnection() With {.ConnectionString = "Data Source=|DataDirectory|\Database1.sdf"}
        connection.Open()
        Try
            Dim command As New SqlCeCommand() With {.Connection = connection,
                .CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, schemaFile))}
            command.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
    End Sub
End Module
