' Shows the search dialog behind IViewVB and forwards its buttons to the SearchWindowViewModel
' that must be its data context. Add and Clear call the view model's parameter methods and leave
' the window open, while Cancel closes it with DialogResult False. Search closes with True only
' when at least one parameter has been added, so a caller that sees True gets a non-empty
' parameter list.
Imports System.Windows
Imports System.Windows.Controls
Imports ContamBase.nsView

Public Class SearchWindow
    Implements IViewVB

    Public Shadows Property DataContext As Object Implements IViewVB.DataContext
        Get
            Return MyBase.DataContext
        End Get
        Set(value As Object)
            MyBase.DataContext = value
        End Set
    End Property

    Public Shadows Function ShowDialog() As Boolean? Implements IViewVB.ShowDialog
        Return MyBase.ShowDialog()
    End Function

    Public Shadows Property Owner As Object Implements IViewVB.Owner
        Get
            Return MyBase.Owner
        End Get
        Set(value As Object)
            MyBase.Owner = CType(value, System.Windows.Window)
        End Set
    End Property

    Private Sub AddParameter_Button_Click(ByVal sender As Object, ByVal e As Windows.RoutedEventArgs)
        CType(Me.DataContext, SearchWindowViewModel).AddParameter()
    End Sub

    Private Sub ClearParameters_Button_Click(ByVal sender As Object, ByVal e As Windows.RoutedEventArgs)
        CType(Me.DataContext, SearchWindowViewModel).ClearSearchParameters()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)
        Me.DialogResult = False
        Me.Close()
    End Sub

    Private Sub Search_Button_Click(ByVal sender As Object, ByVal e As Windows.RoutedEventArgs)
        ' With no parameters, a warning is shown and the dialog stays open for more input.
        If CType(Me.DataContext, SearchWindowViewModel).SearchParamList.Count = 0 Then
            MessageBox.Show("No search parameters have been added.", "Unable to search.", MessageBoxButton.OK, MessageBoxImage.Warning)
            Exit Sub
        End If
        Me.DialogResult = True
        Me.Close()
    End Sub

End Class
