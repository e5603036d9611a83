Option Strict Off
Option Explicit On


Namespace Database1DataSet1TableAdapters
    
    '''<summary>
    '''Writes the changes of the dataset through its table adapters in one transaction.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''The order of the inserts and updates; deletes come last.
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property daneTableAdapter() As daneTableAdapter
        
        Public Property firmaTableAdapter() As firmaTableAdapter
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        '''<summary>
        '''Writes inserts and updates firma before dane, and deletes dane before firma. On a failure the
        '''transaction is rolled back and the error rethrown; returns the number of rows written.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As Database1DataSet1) As Integer
            If Not dataSet.HasChanges Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.SqlServerCe.SqlCeConnection = Me.firmaTableAdapter.Connection
            Dim daneConnection As Global.System.Data.SqlServerCe.SqlCeConnection = Me.daneTableAdapter.Connection
            Dim workConnOpened As Boolean = False
            If ((workConnection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim workTransaction As Global.System.Data.SqlServerCe.SqlCeTransaction = workConnection.BeginTransaction
            Dim result As Integer = 0
            Try 
                Me.daneTableAdapter.Connection = workConnection
                Me.firmaTableAdapter.Transaction = workTransaction
                Me.daneTableAdapter.Transaction = workTransaction
                Me.firmaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                Me.daneTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                Dim states() As Global.System.Data.DataViewRowState = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    Global.System.Array.Reverse(states)
                End If
                For Each state As Global.System.Data.DataViewRowState In states
                    result = (result + Me.firmaTableAdapter.Update(dataSet.firma.Select("", "", state)))
                    result = (result + Me.daneTableAdapter.Update(dataSet.dane.Select("", "", state)))
                Next
                result = (result + Me.daneTableAdapter.Update(dataSet.dane.Select("", "", Global.System.Data.DataViewRowState.Deleted)))
                result = (result + Me.firmaTableAdapter.Update(dataSet.firma.Select("", "", Global.System.Data.DataViewRowState.Deleted)))
                workTransaction.Commit
                dataSet.AcceptChanges
            Catch
                workTransaction.Rollback
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            Finally
                Me.firmaTableAdapter.Transaction = Nothing
                Me.daneTableAdapter.Transaction = Nothing
                Me.firmaTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                Me.daneTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                Me.daneTableAdapter.Connection = daneConnection
                If workConnOpened Then
                    workConnection.Close
                End If
            End Try
            Return result
        End Function
    End Class
    
End Namespace
