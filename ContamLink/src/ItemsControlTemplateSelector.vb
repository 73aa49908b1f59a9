' Chooses a WPF data template for string key/value pair items, taking HeaderTemplate from the main
' window's resources when the value is Nothing and ItemTemplate otherwise.
Imports System.Windows
Imports System.Windows.Controls
Public Class ItemsControlTemplateSelector
    Inherits DataTemplateSelector


    Public Overrides Function SelectTemplate(item As Object, container As DependencyObject) As DataTemplate
        Dim FrameworkElement_ As FrameworkElement = container
        If FrameworkElement_ IsNot Nothing And item IsNot Nothing AndAlso item.GetType = GetType(KeyValuePair(Of String, String)) Then
            Dim KVP As KeyValuePair(Of String, String) = CType(item, KeyValuePair(Of String, String))
            ' Templates are resolved from the application's main window, not from the container.
            Dim mainWindow As Window = Application.Current.MainWindow
            If KVP.Value Is Nothing Then
                Return mainWindow.FindResource("HeaderTemplate")
            Else
                Return mainWindow.FindResource("ItemTemplate")
            End If
        End If
        ' A null item, or an item that is not a string key/value pair, gets no template from this
        ' selector.
        Return Nothing
    End Function



End Class
