' Presents one test facility in the particle-deposition tree, whose children are test-condition
' nodes created on the first read of Children and then cached. In search mode it walks the
' database's test-condition search list and keeps the conditions whose TestFacilityID matches this
' facility. Otherwise it uses every condition the database links to the facility. Each child
' shares the PartDepDB and carries this node's search flag, so the same mode applies to the
' deposition leaves further down.
Imports ContamBase.nsViewModel

Public Class PartDepTestFacViewModel : Inherits ViewModelBase : Implements IDBViewModel
    Public Property TestFacID As String
    '
    Dim Usesearchresults As Boolean
    '
    Dim _ID As String
    Dim Name_ As String
    Dim partDepDB As PartDepDB
    '
    Public Sub New(ByVal TestFacID As String, ByVal Name As String, ByVal partDepDB As PartDepDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TestFacID = TestFacID
        Me.ID = TestFacID
        Me.partDepDB = partDepDB
        Me.Usesearchresults = UseSearchResults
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
            ' Assigning Nothing through the setter makes the next read rebuild the list from the
            ' database.
            If children_ Is Nothing Then
                children_ = New System.Collections.ObjectModel.ObservableCollection(Of IDBViewModel)
                If Usesearchresults Then
                    For Each SearchResult As String In partDepDB.SearchTestCondList
                        Dim Row = partDepDB.GetTestCondByID(SearchResult)
                        If Row.TestFacilityID = TestFacID Then
                            ' Condition IDs serve as both the ID and the display name of the child
                            ' node.
                            children_.Add(New PartDepTestCondViewModel(Row.TestCondID, Row.TestCondID, partDepDB, True))
                        End If
                    Next
                Else
                    'Sort into tree
                    Dim RowList() = partDepDB.GetTestCondsForTestFac(TestFacID)
                    'Add the Test Cond to the Test Facility
                    For Each Row As Particle_DepositionDataSet.Test_ConditionsRow In RowList
                        ' False here means the condition's own children also come from the full
                        ' database rather than from search results.
                        children_.Add(New PartDepTestCondViewModel(Row.TestCondID, Row.TestCondID, partDepDB, False))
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
