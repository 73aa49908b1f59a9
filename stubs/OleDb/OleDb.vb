' Stand-in for System.Data.OleDb, whose Access (ACE) provider exists only on Windows: the
' connection, command and data adapter that the DB classes use, with only the members they call.
' The adapter hands the command's SQL to the SQLite database file that the connection string's
' Data Source names, through Mono.Data.Sqlite, and fills the DataSet from what SQLite returns.
' ContamLink.vbproj compiles it in only when not building on Windows.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String

        ''' <summary>
        ''' The database file: the rest of the connection string after "Data Source=".
        ''' </summary>
        Friend ReadOnly Property DataSource As String
            Get
                Dim key As String = "Data Source="
                Return ConnectionString.Substring(ConnectionString.IndexOf(key, StringComparison.OrdinalIgnoreCase) + key.Length)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The values of the command's ? placeholders, in order: as with OleDb, names are ignored.
    ''' </summary>
    Public Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection
    End Class

    Public Class OleDbDataAdapter
        Inherits Common.DataAdapter

        Public Property SelectCommand As OleDbCommand

        ''' <summary>
        ''' Runs the select command on its database file, which must exist, and fills the DataSet
        ''' through the table mappings as a "Table" result.
        ''' </summary>
        Public Overrides Function Fill(ByVal dataSet As DataSet) As Integer
            Using connection As New SqliteConnection("Data Source=" & SelectCommand.Connection.DataSource & ";FailIfMissing=True")
                connection.Open()
                Using command As New SqliteCommand(SelectCommand.CommandText, connection)
                    For Each value As Object In SelectCommand.Parameters
                        command.Parameters.Add(New SqliteParameter With {.Value = value})
                    Next
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        Return Fill(dataSet, "Table", reader, 0, 0)
                    End Using
                End Using
            End Using
        End Function
    End Class

End Namespace
