' Presents one category as a tree node whose children are type nodes read from the shared IaqDB
' the first time Children is read. The UseSearchResults flag, fixed at construction, picks the
' source of those children: either the database's search list or the full list of types for the
' category. Each EPATypeViewModel child receives the same flag, so the subtree below a node stays
' in one mode.
Imports ContamBase
Imports System.Collections.ObjectModel
Public Class EPACategoryViewModel
    Inherits nsViewModel.ViewModelBase
    Implements IDBViewModel


    Private UseSearchResults As Boolean
    ''' <summary>
    ''' Fields are set directly rather than through Name, so construction raises no PropertyChanged;
    ''' ID is CatID as decimal text, so 42 gives "42".
    ''' </summary>
    Public Sub New(CatID As Integer, Name As String, EPADB As IaqDB, UseSearchResults As Boolean)
        Name_ = Name
        Me.CatID = CatID
        Me.ID = CatID.ToString
        Me.EPADB = EPADB
        Me.UseSearchResults = UseSearchResults
    End Sub

    Public Property CatID As Integer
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
            ' The list is built once and cached. Assigning Nothing through the setter makes the
            ' next read rebuild it from EPADB.
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    ' The search list can hold type IDs from every category, so each ID is looked
                    ' up and kept only when its CatID equals this node's.
                    For Each TypeID In EPADB.SearchTypeList
                        Dim searchtype = EPADB.GetTypeByID(TypeID)
                        If searchtype.CatID = Me.CatID Then
                            children_.Add(New EPATypeViewModel(searchtype.TypeID, searchtype.Type, EPADB, True))
                        End If
                    Next

                Else
                    ' The category ID is passed as text here, while the search branch compares
                    ' integer CatIDs.
                    Dim types = EPADB.GetTypesForCategory(Me.CatID.ToString)
                    For Each Type In types
                        children_.Add(New EPATypeViewModel(Type.TypeID, Type.Type, EPADB, False))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class
