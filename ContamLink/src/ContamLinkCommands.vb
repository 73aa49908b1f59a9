' Defines one shared routed command, Search, bound to Ctrl+S. The shared constructor builds it
' once, so every window binds the same instance.
Imports System.Windows.Input

Public Class ContamLinkCommands
    Shared Property commSearch As RoutedUICommand

    Shared Sub New()
        Dim msKeysForEdit As New InputGestureCollection()
        msKeysForEdit.Add(New KeyGesture(Key.S, ModifierKeys.Control))
        commSearch = New RoutedUICommand("_Search", "Search", GetType(ContamLinkCommands), msKeysForEdit)
    End Sub
End Class
