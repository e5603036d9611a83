''' <summary>
''' Each test gets a new database from Database1.sql with companies A and B, saved through
''' TableAdapterManager.UpdateAll, and sales 10 and 25 for company id 1 and 40 for id 2, all written
''' before Form1 is shown so the form loads them. Tests read grid column 2 (sales, as Long) and
''' Chart1's first series, or they edit rows and click the save button. SavedData then refills
''' through new table adapters, so checks see the database rather than the form's dataset. The last
''' test deletes sales row 3 underneath the form, so UpdateAll throws DBConcurrencyException and B's
''' rename must not be saved either.
''' </summary>
Public Class ChartTests
    Implements IDisposable

    Private ReadOnly form As chart.Form1

    ' Two companies: A with sales 10 and 25, B with 40.
    Public Sub New()
        TestDatabase.Make("Database1.sql")
        Dim data As New chart.Database1DataSet1()
        data.firma.AddfirmaRow("A")
        data.firma.AddfirmaRow("B")
        Dim manager As New TableAdapterManager() With {.firmaTableAdapter = New firmaTableAdapter(), .daneTableAdapter = New daneTableAdapter()}
        manager.UpdateAll(data)
        Dim dane As New daneTableAdapter()
        dane.Insert(1, 10)
        dane.Insert(1, 25)
        dane.Insert(2, 40)
        form = New chart.Form1()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    Private Function GridColumn(ByVal grid As System.Windows.Forms.DataGridView, ByVal column As Integer) As Object()
        Return grid.Rows.Cast(Of System.Windows.Forms.DataGridViewRow)().Select(Function(r) r.Cells(column).Value).ToArray()
    End Function

    Private Function Plotted() As Double()
        Return form.Chart1.Series(0).Points.Select(Function(p) p.YValues(0)).ToArray()
    End Function

    Private Function SavedData() As chart.Database1DataSet1
        Dim data As New chart.Database1DataSet1()
        Call New daneTableAdapter().Fill(data.dane)
        Call New firmaTableAdapter().Fill(data.firma)
        Return data
    End Function

    <Fact>
    Public Sub OpeningListsCompaniesAndPlotsTheFirstCompanysSales()
        Assert.Equal(New Object() {"A", "B"}, GridColumn(form.FirmaDataGridView, 1))
        Assert.Equal(New Object() {10L, 25L}, GridColumn(form.DaneDataGridView, 2))
        Assert.Equal(New Double() {10, 25}, Plotted())
    End Sub

    <Fact>
    Public Sub PickingAnotherCompanyMovesTheSalesGridAndTheChart()
        form.FirmaBindingSource.Position = 1
        Assert.Equal(New Object() {40L}, GridColumn(form.DaneDataGridView, 2))
        Assert.Equal(New Double() {40}, Plotted())
    End Sub

    <Fact>
    Public Sub SaveWritesAnEditedNameAndSalesFigure()
        CType(form.FirmaBindingSource.Current, DataRowView)("nazwa") = "A2"
        CType(form.DaneBindingSource.Current, DataRowView)("sprzedaz") = 11L
        form.FirmaBindingNavigatorSaveItem.PerformClick()
        Dim saved As chart.Database1DataSet1 = SavedData()
        Assert.Equal("A2", saved.firma.FindByid(1).nazwa)
        Assert.Equal(11L, saved.dane.FindByid(1).sprzedaz)
    End Sub

    <Fact>
    Public Sub SaveWritesASalesFigureStillInItsCellEditor()
        form.DaneDataGridView.CurrentCell = form.DaneDataGridView.Rows(1).Cells(2)
        form.DaneDataGridView.BeginEdit(True)
        form.DaneDataGridView.EditingControl.Text = "55"
        form.FirmaBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(55L, SavedData().dane.FindByid(2).sprzedaz)
    End Sub

    <Fact>
    Public Sub LettersInSalesAreRefusedAndNothingIsSaved()
        Assert.Throws(Of ArgumentException)(Sub() CType(form.DaneBindingSource.Current, DataRowView)("sprzedaz") = "abc")
        form.FirmaBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(10L, SavedData().dane.FindByid(1).sprzedaz)
    End Sub

    <Fact>
    Public Sub UpdateAllWithoutChangesWritesNothing()
        Assert.Equal(0, form.TableAdapterManager.UpdateAll(form.Database1DataSet1))
    End Sub

    <Fact>
    Public Sub AFailedWriteRollsBackTheOtherChanges()
        Dim data As chart.Database1DataSet1 = form.Database1DataSet1
        data.firma.FindByid(2).nazwa = "B2"
        data.dane.FindByid(3).sprzedaz = 41
        Call New daneTableAdapter().Delete(3)
        Assert.Throws(Of DBConcurrencyException)(Sub() form.TableAdapterManager.UpdateAll(data))
        Assert.Equal("B", SavedData().firma.FindByid(2).nazwa)
        Assert.True(data.HasChanges())
    End Sub
End Class
