' Code-behind for a modal dialog bound to a PowerLawSourceViewModel, reached through the IViewVB
' interface. OK first checks the view model's IsValid. If the check passes, it sets DialogResult
' to True and closes; otherwise it shows GetErrorMessage and keeps the dialog open.
Imports ContamBase
Imports System.Windows

Public Class EditPLMWindow
    Implements ContamBase.nsView.IViewVB

    Public Shadows Property DataContext As Object Implements nsView.IViewVB.DataContext
        Get
            Return MyBase.DataContext
        End Get
        Set(value As Object)
            MyBase.DataContext = value
        End Set
    End Property

    Public Shadows Function ShowDialog() As Boolean? Implements nsView.IViewVB.ShowDialog
        Return MyBase.ShowDialog()
    End Function

    Public Shadows Property Owner As Object Implements nsView.IViewVB.Owner
        Get
            Return MyBase.Owner
        End Get
        Set(value As Object)
            ' A null owner is allowed; any value that is not a Window throws on the cast.
            MyBase.Owner = CType(value, Window)
        End Set
    End Property

    Private Sub OKButton_Click(sender As Object, e As RoutedEventArgs)
        Dim viewModel = CType(DataContext, nsViewModel.PowerLawSourceViewModel)

        If viewModel.IsValid() Then
            Me.DialogResult = True
            Me.Close()
        Else
            MessageBox.Show(viewModel.GetErrorMessage())
        End If
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As RoutedEventArgs)
        ' False tells the caller of ShowDialog that the edit was abandoned.
        Me.DialogResult = False
        Me.Close()
    End Sub
End Class
