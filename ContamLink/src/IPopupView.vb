' Declares how to open a popup of string key-value pairs for a given window, and how to close it.
Imports System.Collections.ObjectModel

Public Interface IPopupView
    Sub Open(AssociatedWindow As Object, ItemList As ObservableCollection(Of KeyValuePair(Of String, String)))
    Sub Close()
End Interface
