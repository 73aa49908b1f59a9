' Represents a single contaminant as an IDBViewModel node, with an ID, a Name that raises change
' notification and a Children collection, so it can appear in the same tree as category and type
' nodes.
Imports ContamBase
Imports System.Collections.ObjectModel
Public Class EPAContamViewModel
    Inherits nsViewModel.ViewModelBase
    Implements IDBViewModel

    Public Sub New(ContamID As Integer, Name As String, EPADB As IaqDB)
        Name_ = Name
        Me.ContamID = ContamID
        ' ID is ContamID as text. Name_ is written directly, so construction raises no
        ' PropertyChanged.
        Me.ID = ContamID.ToString

        Me.EPADB = EPADB
    End Sub
    Public Property ContamID As Integer
    Public Property ID As String Implements IDBViewModel.ID

    Private Name_ As String
    Public Property Name As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property

    Private EPADB As IaqDB
    Private children_ As ObservableCollection(Of IDBViewModel)
    Public Property Children As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            ' This getter creates an empty collection on first read and never fills it, so readers
            ' get that empty list unless a caller assigns another one.
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)
            End If
            Return children_
        End Get
        Set(value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class
