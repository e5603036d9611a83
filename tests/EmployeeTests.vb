''' <summary>
''' Each test starts a new database from Pracownicy.sql and works through one
''' PracownicyTableAdapter. The Insert helper fixes every column but the first name and the photo,
''' and returns the adapter's count of inserted rows. The tests check four things. A 3000-byte photo
''' comes back whole from both GetData and Fill. Update of a table writes its changed, deleted and
''' added rows, one each here. Update and Delete by id touch only that row and store Nothing as
''' null. Reading a null photo from a typed row throws StrongTypingException.
''' </summary>
Public Class EmployeeTests
    Private ReadOnly adapter As PracownicyTableAdapter

    Public Sub New()
        TestDatabase.Make("Pracownicy.sql")
        adapter = New PracownicyTableAdapter()
    End Sub

    Private Function Insert(ByVal name As String, ByVal photo As Byte()) As Integer
        Return adapter.Insert(name, "Kowalski", 30, New Date(1990, 5, 1), New Date(2020, 1, 2), "Kierownik", Nothing, photo)
    End Function

    <Fact>
    Public Sub InsertedEmployeeIsReadBackWithThePhotoBytes()
        Dim photo As Byte() = Enumerable.Range(0, 3000).Select(Function(i) CByte(i Mod 256)).ToArray()
        Assert.Equal(1, Insert("Jan", photo))
        Dim read As Database1DataSet1.PracownicyRow = adapter.GetData().Single()
        Assert.Equal("Jan", read.Imie)
        Assert.Equal(New Date(1990, 5, 1), read.Data_urodzenia)
        Assert.Equal(photo, read.zdjecie)
        Dim data As New Database1DataSet1()
        Assert.Equal(1, adapter.Fill(data.Pracownicy))
        Assert.Equal(photo, data.Pracownicy.Single().zdjecie)
    End Sub

    <Fact>
    Public Sub UpdateOfATableWritesChangedDeletedAndAddedRows()
        Insert("Jan", {1})
        Insert("Anna", {2})
        Dim table As Database1DataSet1.PracownicyDataTable = adapter.GetData()
        table(0).Imie = "Janusz"
        table(1).Delete()
        Dim added As Database1DataSet1.PracownicyRow = table.NewPracownicyRow()
        added.Imie = "Ewa"
        added.zdjecie = {3, 4}
        table.AddPracownicyRow(added)
        Assert.Equal(3, adapter.Update(table))
        Dim read = adapter.GetData().OrderBy(Function(r) r.Id).ToArray()
        Assert.Equal({"Janusz", "Ewa"}, read.Select(Function(r) r.Imie))
        Assert.Equal(New Byte() {3, 4}, read(1).zdjecie)
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteByIdChangeOnlyThatEmployee()
        Insert("Jan", {1})
        Insert("Anna", {2})
        Assert.Equal(1, adapter.Update("Jan", "Nowak", 31, Nothing, Nothing, "Dyrektor", "opis", {9}, 1))
        Assert.Equal(1, adapter.Delete(2))
        Dim read As Database1DataSet1.PracownicyRow = adapter.GetData().Single()
        Assert.Equal("Nowak", read.Nazwisko)
        Assert.Equal(New Byte() {9}, read.zdjecie)
        Assert.True(read.IsData_urodzeniaNull())
    End Sub

    <Fact>
    Public Sub ReadingANullColumnOfATypedRowThrowsStrongTyping()
        Insert("Jan", Nothing)
        Dim read As Database1DataSet1.PracownicyRow = adapter.GetData().Single()
        Assert.Throws(Of StrongTypingException)(Function() read.zdjecie)
    End Sub
End Class
