' Builds a lazily loaded three-level tree in which type nodes list materials, material nodes list
' tests, and test nodes list contaminant nodes, all read through one IaqDB instance passed from
' parent to child. Each node fills its Children only on first read, so its database lookups run on
' first access rather than at construction. The UseSearchResults flag given to a node's
' constructor decides whether children come from the database's search lists, filtered by the
' parent's ID, or from the full per-parent queries. Each type and material node passes its flag on
' to the children it creates, so that subtree follows one mode.
Imports System.Collections.ObjectModel

Public Class EPATypeViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase
    Implements IDBViewModel
    ''' <summary>
    ''' True builds Children from the material search list, and False builds it from all materials
    ''' queried for this type.
    ''' </summary>
    Dim UseSearchResults As Boolean
    Dim TypeID As Integer
    Dim _ID As String
    Dim Name_ As String
    Dim EPADB As IaqDB
    ''' <summary>
    ''' Stays Nothing until Children is first read and then holds the cached list. Assigning Nothing
    ''' through the setter makes the next read rebuild it.
    ''' </summary>
    Dim children_ As ObservableCollection(Of IDBViewModel)



    Public Sub New(ByVal TypeID As Integer, ByVal Name As String, ByVal EPADB As IaqDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TypeID = TypeID
        ' The interface ID is the numeric type ID as text, so TypeID 7 gives "7". The integer copy
        ' is kept for comparing against row fields.
        Me.ID = TypeID.ToString
        Me.EPADB = EPADB
        Me.UseSearchResults = UseSearchResults


    End Sub
    Public Property ID As String Implements IDBViewModel.ID
        Get
            Return _ID
        End Get
        Set(value As String)
            _ID = value
        End Set
    End Property

    Public Property Name As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property


    Public Property Children As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            ' The list is built once. Later reads return the same collection even if the search
            ' lists change, until the setter replaces it.
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    Dim SearchID As Integer
                    ' Each search entry is resolved to a material row and kept only when its
                    ' TypeID matches this node, so materials under other types are skipped. Order
                    ' follows the search list, and an ID listed twice yields two children.
                    For Each SearchID In EPADB.SearchMaterialList
                        Dim M As EPA_Sources_of_Indoor_Air_EmissionsDataSet.MaterialRow = EPADB.GetMaterialByID(SearchID)
                        If M.TypeID = Me.TypeID Then
                            ' These children also get True, so their own Children come from the
                            ' test search list.
                            children_.Add(New EPAMaterialViewModel(M.MaterialType_ID, M.MaterialTypeName, EPADB, True))
                        End If
                    Next
                Else
                    Dim M As EPA_Sources_of_Indoor_Air_EmissionsDataSet.MaterialRow()
                    ' This lookup takes the type ID as a string, while the search branch compares
                    ' integers.
                    M = EPADB.GetMaterialsForType(Me.TypeID.ToString)
                    For Each Material As EPA_Sources_of_Indoor_Air_EmissionsDataSet.MaterialRow In M
                        children_.Add(New EPAMaterialViewModel(Material.MaterialType_ID, Material.MaterialTypeName, EPADB, False))
                    Next


                End If
            End If
            Return children_
        End Get
        Set(value As ObservableCollection(Of IDBViewModel))
            ' Raising the change notification lets a bound view pick up the replacement list.
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class
Public Class EPAMaterialViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase
    Implements IDBViewModel

    Dim UseSearchResults As Boolean

    ''' <summary>
    ''' Compared against each test row's MaterialType_ID when filtering search results.
    ''' </summary>
    Public Property MaterialID As Integer

    Dim _ID As String
    Dim Name_ As String
    Dim EPADB As IaqDB
    Dim children_ As ObservableCollection(Of IDBViewModel)
    Public Sub New(ByVal MaterialID As Integer, ByVal Name As String, ByVal EPADB As IaqDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.MaterialID = MaterialID
        Me.ID = MaterialID.ToString
        Me.EPADB = EPADB
        Me.UseSearchResults = UseSearchResults

    End Sub

    Public Property ID As String Implements IDBViewModel.ID
        Get
            Return _ID
        End Get
        Set(value As String)
            _ID = value
        End Set
    End Property

    Public Property Name As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property

    Public Property Children As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    Dim SearchID As Integer
                    ' Applies the same filtering as the type level, matching each test row's
                    ' MaterialType_ID against this material's ID.
                    For Each SearchID In EPADB.SearchTestList
                        Dim T As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ETestRow = EPADB.GetTestByID(SearchID)
                        If T.MaterialType_ID = Me.MaterialID Then
                            children_.Add(New EPATestViewModel(T.ETest_ID, T.Sample_name, EPADB, True))
                        End If
                    Next
                Else
                    Dim T As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ETestRow()
                    T = EPADB.GetTestsForMaterials(Me.MaterialID.ToString)

                    For Each Test As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ETestRow In T
                        children_.Add(New EPATestViewModel(Test.ETest_ID, Test.Sample_name, EPADB, False))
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

''' <summary>
''' Bottom level that creates children: its contaminant nodes are constructed without a search flag.
''' </summary>
Public Class EPATestViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase
    Implements IDBViewModel
    Dim UseSearchResults As Boolean
    Public Property TestID As Integer
    Dim _ID As String
    Dim Name_ As String
    Dim EPADB As IaqDB
    Dim children_ As ObservableCollection(Of IDBViewModel)
    Public Sub New(ByVal TestID As Integer, ByVal Name As String, ByVal EPADB As IaqDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TestID = TestID
        Me.ID = TestID.ToString
        Me.EPADB = EPADB
        Me.UseSearchResults = UseSearchResults


    End Sub

    Public Property ID As String Implements IDBViewModel.ID
        Get
            Return _ID
        End Get
        Set(value As String)
            _ID = value
        End Set
    End Property

    Public Property Name As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property

    Public Property Children As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    Dim SearchID As Integer
                    For Each SearchID In EPADB.SearchContamList
                        Dim C As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow = EPADB.GetContamByID(SearchID)
                        If C.ETest_ID = Me.TestID Then
                            ' The contaminant row carries only a Property_ID, so the displayed
                            ' name is taken from the matching property row.
                            Dim P As EPA_Sources_of_Indoor_Air_EmissionsDataSet.PropertyRow = EPADB.GetPropertyRowForContam(C.Property_ID)
                            children_.Add(New EPAContamViewModel(C.Contam_ID, P.ContamName, EPADB))
                        End If
                    Next
                Else
                    Dim C As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow()
                    C = EPADB.GetContamsForTest(TestID.ToString)
                    For Each Contam As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow In C
                        ' One extra property lookup is made for every contaminant row returned for
                        ' this test.
                        Dim P As EPA_Sources_of_Indoor_Air_EmissionsDataSet.PropertyRow = EPADB.GetPropertyRowForContam(Contam.Property_ID)
                        children_.Add(New EPAContamViewModel(Contam.Contam_ID, P.ContamName, EPADB))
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
