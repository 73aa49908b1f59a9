' Modal editor for a BLDSourceViewModel. Callers set DataContext and Owner and call ShowDialog
' through IViewVB. OK closes with a True result only after the view model validates; otherwise it
' shows the model's error text and stays open.
Imports ContamBase.nsView
Imports ContamBase.nsViewModel
Imports ContamBase.nsRepository
Imports ContamBase.nsUtility
Imports System.Windows

Public Class EditBLDWindow
    Implements IViewVB

    Public Sub New()
        InitializeComponent()
    End Sub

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
            MyBase.Owner = value
        End Set
    End Property

    Private Sub OKButton_Click(sender As Object, e As RoutedEventArgs)
        ' DataContext must hold a BLDSourceViewModel; the Object value is converted at run time.
        Dim vm As BLDSourceViewModel = DataContext

        ' Invalid input keeps the dialog open, so a True result always means IsValid passed.
        ' Cancel returns False without checking.
        If vm.IsValid() Then
            DialogResult = True
            Me.Close()
        Else
            MessageBox.Show(vm.GetErrorMessage())
        End If
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As RoutedEventArgs)
        DialogResult = False
        Me.Close()
    End Sub

End Class
