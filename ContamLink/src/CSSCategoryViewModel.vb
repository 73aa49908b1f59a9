''' <summary>
''' Represents one category as a tree node whose children are type nodes, loaded lazily from the
''' shared CombustionDB on the first read of Children. With UseSearchResults set, it scans the
''' database's search type list and keeps types whose Cat_ID equals CatID. Without it, it loads
''' every type of the category by its ID as text. The database and the flag pass down to each type
''' node, which loads its appliances the same way.
''' </summary>
Public Class CSSCategoryViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase
    Implements IDBViewModel

    ''' <summary>
    ''' Fixed at construction; it chooses filtered or full loading and is handed to each child type.
    ''' </summary>
    Private UseSearchResults As Boolean

    Private _CatID As Integer
    Public Property CatID As Integer
        Get
            Return _CatID
        End Get
        Set(value As Integer)
            _CatID = value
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
            ' Loading happens only while children_ is Nothing, so a given node queries the
            ' database at most once unless the setter clears or replaces the collection.
            If children_ Is Nothing Then
                children_ = New ObjectModel.ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    ' Example: if SearchTypeList holds types 2 and 5 and only type 5 has this
                    ' CatID, the node gets a single child for type 5.
                    For Each i As Integer In Me.CSSDB.SearchTypeList
                        Dim type As Combustion_Source_StrengthDataSet.TypeRow = Me.CSSDB.GetTypeByID(i)
                        If type.Cat_ID = Me.CatID Then
                            children_.Add(New CSSTypeViewModel(type.Type_ID, type.Type, CSSDB, True))
                        End If
                    Next
                Else
                    For Each type As Combustion_Source_StrengthDataSet.TypeRow In Me.CSSDB.GetTypesForCategory(Me.CatID.ToString)
                        children_.Add(New CSSTypeViewModel(type.Type_ID, type.Type, CSSDB, False))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(value As ObjectModel.ObservableCollection(Of IDBViewModel))
            children_ = value
            Me.OnPropertyChanged("Children")
        End Set
    End Property

    Public Sub New(ByVal CatID As Integer, ByVal Name As String, ByVal CSSDB As CombustionDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.CatID = CatID
        ' ID holds the same number as CatID in string form, e.g. 4 becomes "4".
        Me.ID = CatID.ToString
        Me.CSSDB = CSSDB
        Me.UseSearchResults = UseSearchResults
    End Sub

End Class
