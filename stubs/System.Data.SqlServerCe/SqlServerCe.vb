' Stands in for SQL Server Compact's provider (System.Data.SqlServerCe), which has no build for this
' platform: the classes and members that the table adapters call, under the provider's names, each
' doing its work on the database file through SQLite (Mono.Data.Sqlite).

Public Class SqlCeConnection
    Friend ReadOnly Connection As SqliteConnection

    Public Sub New(connectionString As String)
        Connection = New SqliteConnection(connectionString)
    End Sub
End Class

Public Class SqlCeCommand
    Friend ReadOnly Command As SqliteCommand

    Public Sub New(commandText As String, connection As SqlCeConnection)
        ' SQL Server Compact's @@IDENTITY is SQLite's last_insert_rowid() on the same connection.
        Command = New SqliteCommand(commandText.Replace("@@IDENTITY", "last_insert_rowid()"), connection.Connection)
    End Sub

    Public ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return New SqlCeParameterCollection(Command.Parameters)
        End Get
    End Property

    Public Function ExecuteScalar() As Object
        Return Command.ExecuteScalar()
    End Function
End Class

Public Class SqlCeParameterCollection
    Private ReadOnly parameters As SqliteParameterCollection

    Friend Sub New(parameters As SqliteParameterCollection)
        Me.parameters = parameters
    End Sub

    Public Function AddWithValue(parameterName As String, value As Object) As DbParameter
        Return parameters.AddWithValue(parameterName, value)
    End Function
End Class

Public Class SqlCeDataAdapter
    Public Property SelectCommand As SqlCeCommand
    Public Property InsertCommand As SqlCeCommand
    Public Property UpdateCommand As SqlCeCommand
    Public Property DeleteCommand As SqlCeCommand

    Public Event RowUpdated As EventHandler(Of RowUpdatedEventArgs)

    Public Function Fill(dataTable As DataTable) As Integer
        Return Adapter().Fill(dataTable)
    End Function

    Public Function Update(dataRows As DataRow()) As Integer
        Return Adapter().Update(dataRows)
    End Function

    Private Function Adapter() As SqliteDataAdapter
        Dim result = New SqliteDataAdapter With {.SelectCommand = SelectCommand?.Command, .InsertCommand = InsertCommand?.Command,
                                                .UpdateCommand = UpdateCommand?.Command, .DeleteCommand = DeleteCommand?.Command}
        AddHandler result.RowUpdated, Sub(sender, e) RaiseEvent RowUpdated(Me, e)
        Return result
    End Function
End Class
