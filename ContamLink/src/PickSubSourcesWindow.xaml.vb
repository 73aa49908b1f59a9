' Shows the sub-source picker as a modal WPF dialog behind the IViewVB interface. Its data context
' must be a PickSubSourcesViewModel. On OK the window copies the list box's selected items into a
' new SelectedSpeciesList on that view model, then closes with DialogResult True. Cancel closes
' with False and leaves the view model's selection unchanged.
Imports ContamBase.nsView

Public Class PickSubSourcesWindow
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

    '
    Private Sub OKButton_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        'Save the selected species

        With CType(DataContext, PickSubSourcesViewModel)
            ' Each OK replaces any earlier selection with a fresh collection.
            .SelectedSpeciesList = New System.Collections.ObjectModel.ObservableCollection(Of ContamResult)
            Dim TempSelectedSpecies As ContamResult
            For Each item In SpeciesListBox.SelectedItems
                TempSelectedSpecies = CType(item, ContamResult)
                .SelectedSpeciesList.Add(TempSelectedSpecies)
            Next
        End With
        '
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
