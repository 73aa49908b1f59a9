' Presents one test condition in the particle-deposition tree, with deposition-parameter leaves as
' children that are built on the first read of Children and cached afterwards. In search mode it
' scans the database's deposition search list, fetches each record and keeps those whose
' TestCondID matches this node. Otherwise it takes every deposition row the database returns for
' this condition. Each leaf is a PartDepDeposViewModel named by the row's ParticleID and sharing
' this node's PartDepDB.
Imports ContamBase.nsViewModel

Public Class PartDepTestCondViewModel : Inherits ViewModelBase : Implements IDBViewModel
    Public Property TestcondID As String
    '
    Dim Usesearchresults As Boolean
    '
    Dim _ID As String
    Dim Name_ As String
    Dim partDepDB As PartDepDB
    '
    Public Sub New(ByVal TestCondID As String, ByVal Name As String, ByVal partDepDB As PartDepDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TestcondID = TestCondID
        ' ID and TestcondID begin equal, and the child filter reads TestcondID.
        Me.ID = TestCondID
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
            If children_ Is Nothing Then
                children_ = New System.Collections.ObjectModel.ObservableCollection(Of IDBViewModel)
                If Usesearchresults Then
                    For Each SearchResult As Integer In partDepDB.SearchPartDepList
                        Dim Row = partDepDB.GetPartDepByID(SearchResult)
                        ' Search results span all conditions, so this match keeps only the records
                        ' under this node.
                        If Row.TestCondID = TestcondID Then
                            ' ParticleID is passed as the leaf's display name, so leaves show the
                            ' particle rather than the record number.
                            children_.Add(New PartDepDeposViewModel(Row.DepositionParameterID, Row.ParticleID, partDepDB))
                        End If
                    Next
                Else
                    'Sort into tree
                    Dim RowList() = partDepDB.GetPartDepsForTestCond(TestcondID.ToString)
                    'Add the particle to the test cond
                    For Each Row As Particle_DepositionDataSet.Deposition_ParameterRow In RowList
                        children_.Add(New PartDepDeposViewModel(Row.DepositionParameterID, Row.ParticleID, partDepDB))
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
