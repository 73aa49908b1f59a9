' Exposes a WPF dialog through the IViewVB interface, so view-model code can set its data context
' and owner and show it modally without referring to WPF types. The OK and Cancel handlers set
' DialogResult, which makes ShowDialog return True or False to the caller.
Imports ContamBase.nsView

Public Class PickSourceModelWindow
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

    Private Sub OKButton_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        Me.DialogResult = True
        Me.Close()
    End Sub

    '''<summary>
    ''' Cancel the Add
    '''</summary>
    Private Sub CancelButton_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        DialogResult = False
        Close()
    End Sub

End Class
