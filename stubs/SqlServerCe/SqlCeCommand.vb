' Stand-in for SQL Server Compact's SqlCeCommand and SqlCeParameter: the command runs its SQL as written on
' SQLite (which takes [bracketed] names and @parameters), through Mono.Data.Sqlite.
Namespace System.Data.SqlServerCe

    Public Class SqlCeCommand
        Public Property Connection() As SqlCeConnection
        Public Property Transaction() As SqlCeTransaction
        Public Property CommandText() As String
        Public Property CommandType() As CommandType
        Public ReadOnly Property Parameters() As New List(Of SqlCeParameter)

        Friend Function Build() As SqliteCommand
            Dim command As SqliteCommand = Connection.Inner.CreateCommand()
            command.CommandText = CommandText
            command.Transaction = Transaction?.Inner
            For Each p As SqlCeParameter In Parameters
                command.Parameters.Add(New SqliteParameter(p.ParameterName) With {
                    .SourceColumn = p.SourceColumn, .SourceVersion = p.SourceVersion, .Value = p.Value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Build()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class SqlCeParameter
        Public ReadOnly ParameterName As String
        Public ReadOnly SourceColumn As String
        Public ReadOnly SourceVersion As DataRowVersion
        Public Property Value() As Object

        ''' <summary>
        ''' Only the name, source column, source version and value are kept, while the library's
        ''' SqlCeParameter also keeps the type, size, direction, nullability, precision and scale
        ''' given here.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer,
                       ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte,
                       ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion,
                       ByVal value As Object)
            Me.ParameterName = parameterName
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub
    End Class
End Namespace
