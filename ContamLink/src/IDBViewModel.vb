' Declares a tree node with a name, an ID and child nodes in an observable collection.
Imports System.Collections.ObjectModel

Public Interface IDBViewModel

    Property Name() As String
    Property Children() As ObservableCollection(Of IDBViewModel)
    Property ID() As String
End Interface
