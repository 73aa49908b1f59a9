' Presents one test facility as a tree node whose children are test-condition nodes, created on
' the first read of Children and then cached. When built from search results, it walks the
' database's test-condition search list and keeps the conditions whose Test_Facility equals this
' facility's ID. Otherwise it asks the database for all conditions of the facility. Each child
' gets the same PartCoefDB and this node's search flag, so a search-driven tree stays
' search-driven down to the coefficient level.
Imports ContamBase.nsViewModel

Public Class PartCoefTestFacilityViewModel : Inherits ViewModelBase : Implements IDBViewModel
    Public TestFacilityID As String
    '
    Dim UseSearchResults As Boolean
    '
    Dim _ID As String
    Dim Name_ As String
    Dim PartCoefDB As PartCoefDB
    '
    Public Sub New(ByVal TestFacilityID As String, ByVal Name As String, ByVal PartCoefDB As PartCoefDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TestFacilityID = TestFacilityID
        ' ID and TestFacilityID start equal, and the child filter reads TestFacilityID.
        Me.ID = TestFacilityID
        Me.PartCoefDB = PartCoefDB
        Me.UseSearchResults = UseSearchResults
    End Sub
    '
    Public Property ID() As String Implements IDBViewModel.ID
        Get
            Return _ID
        End Get
        Set(ByVal value As String)
            _ID = value
        End Set
    End Property
    Public Property Name() As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(ByVal value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property
    '
    Dim children_ As System.Collections.ObjectModel.ObservableCollection(Of IDBViewModel)
    Public Property Children() As System.Collections.ObjectModel.ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            If children_ Is Nothing Then
                children_ = New System.Collections.ObjectModel.ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    For Each SearchResult As String In PartCoefDB.SearchTestConditionsList
                        Dim Row = PartCoefDB.GetTestCondByID(SearchResult)
                        If Row.Test_Facility = TestFacilityID Then
                            ' The condition ID is passed as both ID and name, so condition nodes
                            ' display their ID.
                            children_.Add(New PartCoefTestCondViewModel(Row.Test_Conditions_ID, Row.Test_Conditions_ID, PartCoefDB, True))
                        End If
                    Next
                Else
                    'Sort into tree
                    Dim RowList() = PartCoefDB.GetTestCondsForTestFacility(TestFacilityID)
                    'Add the Test Cond to the Test Facility
                    For Each Row As Partition_CoefficientsDataSet.Test_ConditionsRow In RowList
                        ' Passing False keeps the whole subtree below this point unfiltered.
                        children_.Add(New PartCoefTestCondViewModel(Row.Test_Conditions_ID, Row.Test_Conditions_ID, PartCoefDB, False))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(ByVal value As System.Collections.ObjectModel.ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
    '
End Class
