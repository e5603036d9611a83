Imports System
Imports System.ComponentModel

Public Class Form1

    Private Sub FirmaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmaBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Mono's Validate does not commit a cell still in its editor: end the grids' edits here.
        Me.FirmaDataGridView.EndEdit()
        Me.DaneDataGridView.EndEdit()
        ' Commit the rows still being edited first, or UpdateAll will not save them.
        Me.FirmaBindingSource.EndEdit()
        Me.DaneBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet1)

    End Sub

    Private Sub FirmaBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.FirmaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet1)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DaneTableAdapter.Fill(Me.Database1DataSet1.dane)
        Me.FirmaTableAdapter.Fill(Me.Database1DataSet1.firma)
        ' Mono's DataGridView finds its columns' fields only when it is bound, and the sales list has
        ' no fields until a company is loaded: bind the sales grid again now.
        Me.DaneDataGridView.DataSource = Nothing
        Me.DaneDataGridView.DataSource = Me.DaneBindingSource

    End Sub

    Private Sub DaneBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DaneBindingSource.ListChanged
        ' The chart reads its rows only on DataBind. This list follows the selected company, so
        ' rebinding keeps the plot matched to the shown figures.
        Me.Chart1.DataBind()
    End Sub
End Class
