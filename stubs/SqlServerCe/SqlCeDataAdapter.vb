' Stand-in for SQL Server Compact's SqlCeDataAdapter: each Fill and Update is carried out by a
' Mono.Data.Sqlite SqliteDataAdapter made from these commands and table mappings.
Namespace System.Data.SqlServerCe

    Public Class SqlCeDataAdapter
        Public Property SelectCommand() As SqlCeCommand
        Public Property InsertCommand() As SqlCeCommand
        Public Property UpdateCommand() As SqlCeCommand
        Public Property DeleteCommand() As SqlCeCommand
        Public Property AcceptChangesDuringUpdate() As Boolean = True
        Public ReadOnly Property TableMappings() As New Common.DataTableMappingCollection()

        Private Function Build() As SqliteDataAdapter
            Dim adapter As New SqliteDataAdapter() With {.AcceptChangesDuringUpdate = AcceptChangesDuringUpdate}
            adapter.SelectCommand = SelectCommand?.Build()
            adapter.InsertCommand = InsertCommand?.Build()
            adapter.UpdateCommand = UpdateCommand?.Build()
            adapter.DeleteCommand = DeleteCommand?.Build()
            For Each mapping As ICloneable In TableMappings
                ' The mappings are cloned into each fresh SQLite adapter, so changes made to those
                ' copies during a call never reach this collection, unlike the real
                ' SqlCeDataAdapter, whose Fill and Update use its own TableMappings directly.
                adapter.TableMappings.Add(mapping.Clone())
            Next
            Return adapter
        End Function

        ' Runs one piece of work on a new SQLite adapter, then frees its commands' statements.
        Private Function Run(ByVal work As Func(Of SqliteDataAdapter, Integer)) As Integer
            Using adapter As SqliteDataAdapter = Build()
                Try
                    Return work(adapter)
                Finally
                    For Each command As SqliteCommand In {adapter.SelectCommand, adapter.InsertCommand, adapter.UpdateCommand, adapter.DeleteCommand}
                        command?.Dispose()
                    Next
                End Try
            End Using
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Run(Function(adapter) adapter.Fill(dataTable))
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Run(Function(adapter) adapter.Update(dataTable))
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Run(Function(adapter) adapter.Update(dataSet, srcTable))
        End Function

        Public Function Update(ByVal dataRows As DataRow()) As Integer
            Return Run(Function(adapter) adapter.Update(dataRows))
        End Function
    End Class
End Namespace
