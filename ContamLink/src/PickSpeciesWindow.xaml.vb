' Wraps a WPF dialog behind IViewVB so calling code can assign its data context and owner as plain
' objects and show it modally. The Owner setter casts to Window, so any other object passed in
' fails at assignment. OK sets DialogResult to True and Cancel sets it to False; that value closes
' the window and is what ShowDialog returns.
Imports System.Windows
Imports System.Windows.Controls
Imports ContamBase.nsView

Public Class PickSpeciesWindow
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
