Imports System.Collections.ObjectModel

''' <summary>
''' Builds a database file in a temporary folder from a shipped schema (ContamLink/db) and a
''' test's own rows, and walks the trees the program shows.
''' </summary>
Friend Module TestDatabase

    Function Create(schema As String, rows As String) As String
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mdb")
        Dim sql As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db", schema & ".sql")) & rows
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                command.ExecuteNonQuery()
            End Using
        End Using
        Return file
    End Function

    ''' <summary>
    ''' The names of the nodes, each followed by its children in brackets, e.g. "a[b[c]] d[]".
    ''' </summary>
    Function Tree(nodes As IEnumerable(Of IDBViewModel)) As String
        Return String.Join(" ", nodes.Select(Function(n) n.Name & If(n.Children.Count = 0, "", "[" & Tree(n.Children) & "]")))
    End Function

    ''' <summary>
    ''' The value shown for a key of a detail list.
    ''' </summary>
    Function Detail(list As ObservableCollection(Of KeyValuePair(Of String, String)), key As String) As String
        Return list.First(Function(pair) pair.Key = key).Value
    End Function

End Module
