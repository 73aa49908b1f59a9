''' <summary>
''' Represents one emission factor as a leaf of the tree. Its Children getter creates an empty
''' collection on first read and loads nothing. The node therefore ends the branch unless a caller
''' assigns a collection through the setter. It takes no search flag, so it looks the same in search
''' and full views.
''' </summary>
Public Class CSSEmFactorViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase
    Implements IDBViewModel

    Private _EmFactorID As Integer
    Public Property EmFactorID As Integer
        Get
            Return _EmFactorID
        End Get
        Set(value As Integer)
            _EmFactorID = value
        End Set
    End Property
    Private _ID As String
    Public Property ID As String Implements IDBViewModel.ID
        Get
            Return _ID
        End Get
        Set(value As String)
            _ID = value
        End Set
    End Property
    Private Name_ As String
    Public Property Name As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get

        Set(value As String)
            Name_ = value
            Me.OnPropertyChanged("Name")
        End Set
    End Property
    Private CSSDB As CombustionDB
    Private children_ As ObjectModel.ObservableCollection(Of IDBViewModel)

    Public Property Children As ObjectModel.ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            ' Only an empty collection is made here; no database query runs, unlike the other
            ' nodes.
            If children_ Is Nothing Then
                children_ = New ObjectModel.ObservableCollection(Of IDBViewModel)
            End If
            Return children_
        End Get
        Set(value As ObjectModel.ObservableCollection(Of IDBViewModel))
            children_ = value
            Me.OnPropertyChanged("Children")
        End Set
    End Property

    Public Sub New(ByVal EmFactorID As Integer, ByVal Name As String, ByVal CSSDB As CombustionDB)
        ' Sets the field directly, so building the node raises no Name change event.
        Name_ = Name
        Me.EmFactorID = EmFactorID
        ' The string ID mirrors EmFactorID, e.g. 31 becomes "31".
        Me.ID = EmFactorID.ToString
        Me.CSSDB = CSSDB
    End Sub


End Class
