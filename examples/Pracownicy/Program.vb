' Usage: Pracownicy FOLDER FIRST_NAME LAST_NAME PHOTO_FILE
' Points |DataDirectory| at FOLDER, makes FOLDER/Database1.sdf from the Pracownicy schema when it is missing,
' inserts the employee with the photo's bytes through PracownicyTableAdapter.Insert, then lists every employee.
Module Program
    Sub Main(ByVal args As String())
        Dim folder As String = Path.GetFullPath(args(0))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        If Not File.Exists(Path.Combine(folder, "Database1.sdf")) Then
            Dim connection As New SqlCeConnection() With {.ConnectionString = "Data Source=|DataDirectory|\Database1.sdf"}
            connection.Open()
            Dim command As New SqlCeCommand() With {.Connection = connection,
                .CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Pracownicy.sql"))}
            command.ExecuteNonQuery()
            connection.Close()
        End If
        Dim adapter As New PracownicyTableAdapter()
        adapter.Insert(args(1), args(2), Nothing, Nothing, Nothing, Nothing, Nothing, File.ReadAllBytes(args(3)))
        For Each employee In adapter.GetData()
            Console.WriteLine("{0} {1} {2}: {3} bytes", employee.Id, employee.Imie, employee.Nazwisko,
                              If(employee.IszdjecieNull(), 0, employee.zdjecie.Length))
        Next
    End Sub
End Module
