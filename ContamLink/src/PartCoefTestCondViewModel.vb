' Presents one test condition as a node in a partition-coefficient tree, whose children are built
' the first time Children is read and then cached. The constructor stores the condition ID (also
' used as the node ID), the display name, the shared PartCoefDB and a flag that picks where
' children come from. With the flag set, children come from the database's current
' partition-coefficient search results, filtered to this condition. Otherwise every coefficient
' row the database links to this condition becomes a child. Each child is a
' PartCoefPartCoefViewModel labelled with its chemical's name.
Imports ContamBase.nsViewModel

Public Class PartCoefTestCondViewModel : Inherits ViewModelBase : Implements IDBViewModel
    Public TestCondID As String
    '
    Dim UseSearchResults As Boolean
    '
    Dim _ID As String
    Dim Name_ As String
    Dim PartCoefDB As PartCoefDB
    '
    Public Sub New(ByVal TestCondID As String, ByVal Name As String, ByVal PartCoefDB As PartCoefDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TestCondID = TestCondID
        ' ID starts equal to TestCondID, but the Children filter reads TestCondID, so changing ID
        ' later does not change which rows appear.
        Me.ID = TestCondID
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
            ' The list is built only when the field is Nothing, so assigning Nothing through the
            ' setter makes the next read rebuild it from the database.
            If children_ Is Nothing Then
                children_ = New System.Collections.ObjectModel.ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    For Each SearchResult As Integer In PartCoefDB.SearchPartCoefList
                        Dim Row = PartCoefDB.GetPartCoefByID(SearchResult)
                        ' Search results can cover any condition, so only rows whose
                        ' Test_Conditions matches this node are kept.
                        If Row.Test_Conditions = TestCondID Then
                            ' Row.Chemical_Name is passed as an ID to fetch the chemical row whose
                            ' Chemical_Name then labels the child.
                            Dim chemrow = PartCoefDB.GetChemicalByID(Row.Chemical_Name)
                            children_.Add(New PartCoefPartCoefViewModel(Row.Partition_Coefficient_ID, chemrow.Chemical_Name, PartCoefDB))
                        End If
                    Next
                Else
                    'Sort into tree
                    Dim RowList() = PartCoefDB.GetPartCoefsForTestConds(TestCondID)
                    'Add the partition coefficients to the Test Cond
                    For Each Row As Partition_CoefficientsDataSet.Partition_CoefficientRow In RowList
                        Dim chemrow = PartCoefDB.GetChemicalByID(Row.Chemical_Name)
                        children_.Add(New PartCoefPartCoefViewModel(Row.Partition_Coefficient_ID, chemrow.Chemical_Name, PartCoefDB))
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
