' Represents one particle deposition parameter record as a leaf in the deposition tree. The
' integer record ID is kept in PartDepID, and its string form becomes the node ID that
' IDBViewModel requires. Children yields an empty collection created on first read unless one is
' assigned through the setter, which also raises a change notification.
Imports ContamBase.nsViewModel

Public Class PartDepDeposViewModel : Inherits ViewModelBase : Implements IDBViewModel
    Public Property PartDepID As Integer
    '
    Dim _ID As String
    Dim Name_ As String
    Dim PartDepDB As PartDepDB
    '
    Public Sub New(ByVal PartDepID As Integer, ByVal Name As String, ByVal PartDepDB As PartDepDB)
        Name_ = Name
        Me.PartDepID = PartDepID
        ' For example, record 42 gets the node ID "42".
        Me.ID = PartDepID.ToString
        Me.PartDepDB = PartDepDB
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
