' Holds the data for choosing sub-sources: the ContamResult items offered and those the user
' picked. The constructor starts the offered list empty, while SelectedSpeciesList stays Nothing
' until something assigns it, such as the dialog's OK handler. Both setters replace the whole
' collection and raise a change notification.
Imports ContamBase.nsViewModel

Public Class PickSubSourcesViewModel : Inherits ViewModelBase
    '
    Public Sub New()
        SubSpeciesList = New System.Collections.ObjectModel.ObservableCollection(Of ContamResult)
    End Sub
    '
    Private SubSpecies_List As System.Collections.ObjectModel.ObservableCollection(Of ContamResult)
    Property SubSpeciesList() As System.Collections.ObjectModel.ObservableCollection(Of ContamResult)
        Get
            Return SubSpecies_List
        End Get
        Set(value As System.Collections.ObjectModel.ObservableCollection(Of ContamResult))
            SubSpecies_List = value
            OnPropertyChanged("SubSpeciesList")
        End Set
    End Property
    '
    Private Selected_Species_List As System.Collections.ObjectModel.ObservableCollection(Of ContamResult)
    Property SelectedSpeciesList() As System.Collections.ObjectModel.ObservableCollection(Of ContamResult)
        Get
            Return Selected_Species_List
        End Get
        Set(value As System.Collections.ObjectModel.ObservableCollection(Of ContamResult))
            Selected_Species_List = value
            OnPropertyChanged("SelectedSpeciesList")
        End Set
    End Property
End Class
