' Holds the state of a species-selection dialog: two flags that choose between creating a species
' and using an existing one, the list of species offered, and the one selected. Each setter raises
' a property-change notification under the public property name so that bound controls update. A
' new instance starts with CreateSpecies True and UseExistingSpecies False.
Imports ContamBase.nsViewModel
Imports ContamBase.nsElements

Public Class PickSpeciesViewModel : Inherits ViewModelBase
    '
    Private Create_Species As Boolean
    Private Use_Existing_Species As Boolean

    '
    Public Property CreateSpecies As Boolean
        Get
            Return Create_Species
        End Get
        Set(value As Boolean)
            Create_Species = value
            OnPropertyChanged("CreateSpecies")
        End Set
    End Property
    Public Property UseExistingSpecies As Boolean
        Get
            Return Use_Existing_Species
        End Get
        Set(value As Boolean)
            Use_Existing_Species = value
            OnPropertyChanged("UseExistingSpecies")
        End Set
    End Property
    '
    Private Species_List As System.Collections.ObjectModel.ObservableCollection(Of ISpecies)
    Property SpeciesList() As System.Collections.ObjectModel.ObservableCollection(Of ISpecies)
        Get
            Return Species_List
        End Get
        Set(value As System.Collections.ObjectModel.ObservableCollection(Of ISpecies))
            Species_List = value
            OnPropertyChanged("SpeciesList")
        End Set
    End Property
    '
    Private Selected_Species As ISpecies
    Property SelectedSpecies() As ISpecies
        Get
            Return Selected_Species
        End Get
        Set(value As ISpecies)
            Selected_Species = value
            OnPropertyChanged("SelectedSpecies")
        End Set
    End Property
    '
    Sub New()
        ' Setting the property rather than the field raises the notification, while
        ' UseExistingSpecies stays at its default False.
        CreateSpecies = True
    End Sub
End Class
