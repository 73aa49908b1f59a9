' Builds a lazily loaded tree of MibenixDB data with two routes to the same material nodes:
' category to subcategory, and division to subdivision, each leading on to materials, then tests,
' then contaminants. Each node holds its ID, its display name and the MibenixDB instance it was
' given. It reads from the database only the first time its Children is read, so a branch costs no
' queries until it is expanded. The UseSearchResults flag chosen at the root is handed to every
' child that loads children of its own, so a search tree stays filtered all the way down by the
' DB's Search*List collections, while a full tree lists every row under each parent. Contaminant
' nodes end the tree and take no flag.
Imports System.Collections.ObjectModel
Imports ContamBase.nsViewModel
Imports ContamBase

''' <summary>
''' Top tree node for one material category. Its children are the category's subcategories. When
''' UseSearchResults is set, only subcategories from MibenixDB.SearchSubCatList are shown, and the flag
''' is passed down so the whole subtree stays limited to the search.
''' </summary>
Public Class MIBENIXCategoryViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    ''' <summary>
    ''' Set only in the constructor. It chooses between the filtered and the full way of loading
    ''' Children, and it is passed unchanged to each subcategory node built here.
    ''' </summary>
    Private UseSearchResults As Boolean
    Public Property CatID As Integer
    ''' <summary>
    ''' Decimal text of CatID, set in the constructor; for example, CatID 42 gives "42".
    ''' </summary>
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private NRCDB As MibenixDB
    ''' <summary>
    ''' Nothing until Children is first read. After that it caches the built list, so later reads
    ''' return the same collection without querying NRCDB again, even if NRCDB's search lists have
    ''' since changed. Rebuilding needs a new node or a collection assigned through the setter.
    ''' </summary>
    Private children_ As ObservableCollection(Of IDBViewModel)
    ''' <summary>
    ''' Only stores values and touches no database, so creating many nodes for a parent's Children
    ''' is cheap.
    ''' </summary>
    Public Sub New(CatID As Integer, Name As String, ByVal NRCDB As MibenixDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.CatID = CatID
        ID = CatID.ToString
        Me.NRCDB = NRCDB
        Me.UseSearchResults = UseSearchResults
    End Sub

    ''' <summary>
    ''' The setter raises change notification under the literal "Name". That string must match the
    ''' property name, or bound views will not refresh.
    ''' </summary>
    Public Property Name() As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(ByVal value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property
    Public Property Children() As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            ' Any collection already present is returned as is, including one assigned through the
            ' setter, so this block runs at most once per node unless Children is set back to
            ' Nothing.
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    ' Search mode walks the whole SearchSubCatList and keeps only rows whose
                    ' MCat_ID equals this CatID. Children therefore follow the list's order, and a
                    ' repeated ID gives a repeated node. For example, a list of 3, 8, 12, where 3
                    ' and 12 belong to category 5, gives category 5 the children 3 then 12.
                    For Each SubCat As Integer In NRCDB.SearchSubCatList
                        Dim SubCatRow As MIBENIX_Material_Emission_DatabaseDataSet.MSubcatRow = NRCDB.GetSubCatByID(SubCat)
                        ' Children built here get True, so their own Children also filter by the
                        ' search lists.
                        If SubCatRow.MCat_ID = CatID Then children_.Add(New MIBENIXSubCatViewModel(SubCatRow.MSubcat_ID, SubCatRow.MSubcatName, NRCDB, True))
                    Next
                Else
                    ' In full mode, every subcategory of the category is listed, in the order
                    ' MibenixDB returns them.
                    Dim SubCatRows As MIBENIX_Material_Emission_DatabaseDataSet.MSubcatRow() = NRCDB.GetSubCatsForCategory(CatID)
                    For Each SubCatRow In SubCatRows
                        ' Full-mode children get False, so the whole subtree beneath them stays
                        ' unfiltered.
                        children_.Add(New MIBENIXSubCatViewModel(SubCatRow.MSubcat_ID, SubCatRow.MSubcatName, NRCDB, False))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class

''' <summary>
''' Second level under a category. Its children are MIBENIXMaterialViewModel nodes, the same type the
''' division path produces, so one material can appear in both trees.
''' </summary>
Public Class MIBENIXSubCatViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    ''' <summary>
    ''' Copied from the parent category's flag; it decides how Children loads and is passed on to
    ''' each material node.
    ''' </summary>
    Private UseSearchResults As Boolean
    Private SubCatID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private NRCDB As MibenixDB
    ''' <summary>
    ''' Same lazy cache as in the category node: it is filled once, on the first read of Children.
    ''' </summary>
    Private children_ As ObservableCollection(Of IDBViewModel)

    ''' <summary>
    ''' Called from MIBENIXCategoryViewModel.Children with that category's flag and its database
    ''' instance.
    ''' </summary>
    Public Sub New(SubCatID As Integer, Name As String, ByVal NRCDB As MibenixDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.SubCatID = SubCatID
        ID = SubCatID.ToString
        Me.NRCDB = NRCDB
        Me.UseSearchResults = UseSearchResults
    End Sub

    Public Property Name() As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(ByVal value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property
    ''' <summary>
    ''' The setter replaces the cache outright and raises "Children", so a caller can force new
    ''' content; the getter then returns that collection without querying.
    ''' </summary>
    Public Property Children() As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)

                If UseSearchResults Then
                    ' Filters the entire SearchMaterialList by MSubcat_ID, doing one
                    ' GetMaterialByID lookup per listed material. The cost therefore grows with
                    ' the length of the search list, not with this subcategory's size.
                    For Each Material As Integer In NRCDB.SearchMaterialList
                        Dim MaterialRow As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow = NRCDB.GetMaterialByID(Material)
                        ' The material node is keyed by MaterialType_ID and named from
                        ' MaterialTypeName; True keeps its tests filtered too.
                        If MaterialRow.MSubcat_ID = SubCatID Then children_.Add(New MIBENIXMaterialViewModel(MaterialRow.MaterialType_ID, MaterialRow.MaterialTypeName, NRCDB, True))
                    Next
                Else
                    ' Unfiltered mode adds every material that GetMaterialsForSubCat returns, in
                    ' the returned order, each as an unfiltered node.
                    Dim MaterialRows As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow() = NRCDB.GetMaterialsForSubCat(SubCatID)
                    For Each MaterialRow In MaterialRows
                        children_.Add(New MIBENIXMaterialViewModel(MaterialRow.MaterialType_ID, MaterialRow.MaterialTypeName, NRCDB, False))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class

''' <summary>
''' Top node of the second grouping, by division and subdivision. It is built the same way as
''' MIBENIXCategoryViewModel, including the lazy, search-aware Children.
''' </summary>
Public Class MIBENIXDivisionViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    Private UseSearchResults As Boolean
    Public Property DivID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private NRCDB As MibenixDB
    Private children_ As ObservableCollection(Of IDBViewModel)

    ''' <summary>
    ''' Takes the same arguments as the category node. DivID is also kept in text form as ID, so
    ''' division 7 has ID "7".
    ''' </summary>
    Public Sub New(DivID As Integer, Name As String, ByVal NRCDB As MibenixDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.DivID = DivID
        ID = DivID.ToString
        Me.NRCDB = NRCDB
        Me.UseSearchResults = UseSearchResults
    End Sub

    Public Property Name() As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(ByVal value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property
    Public Property Children() As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)

                If UseSearchResults Then
                    ' Keeps only the subdivisions in SearchSubDivList whose MFDiv_ID equals DivID,
                    ' in list order. Each is named from SubdivName and keyed by MFSubdiv_ID.
                    For Each SubDiv As Integer In NRCDB.SearchSubDivList
                        Dim SubDivRow As MIBENIX_Material_Emission_DatabaseDataSet.MFSubdivRow = NRCDB.GetSubDivByID(SubDiv)
                        If SubDivRow.MFDiv_ID = DivID Then children_.Add(New MIBENIXSubDivViewModel(SubDivRow.MFSubdiv_ID, SubDivRow.SubdivName, NRCDB, True))
                    Next
                Else
                    ' Full mode lists every subdivision from GetSubDivsForDivision and passes
                    ' False down.
                    Dim SubDivRows As MIBENIX_Material_Emission_DatabaseDataSet.MFSubdivRow() = NRCDB.GetSubDivsForDivision(DivID)
                    For Each SubDivRow In SubDivRows
                        children_.Add(New MIBENIXSubDivViewModel(SubDivRow.MFSubdiv_ID, SubDivRow.SubdivName, NRCDB, False))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class

''' <summary>
''' Second level of the division route. It makes the same MIBENIXMaterialViewModel children as the
''' subcategory node; only the column used to match a material to its parent differs.
''' </summary>
Public Class MIBENIXSubDivViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    Private UseSearchResults As Boolean
    ''' <summary>
    ''' Compared with each material's MFSubdiv_ID in search mode, and passed to
    ''' GetMaterialsForSubDiv in full mode.
    ''' </summary>
    Private SubDivID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private NRCDB As MibenixDB
    Private children_ As ObservableCollection(Of IDBViewModel)

    Public Sub New(SubDivID As Integer, Name As String, ByVal NRCDB As MibenixDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.SubDivID = SubDivID
        ID = SubDivID.ToString
        Me.NRCDB = NRCDB
        Me.UseSearchResults = UseSearchResults
    End Sub

    Public Property Name() As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(ByVal value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property
    Public Property Children() As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)

                If UseSearchResults Then
                    ' Uses the same SearchMaterialList as the subcategory node, so one search
                    ' result can show up under both its subcategory and its subdivision.
                    For Each Material As Integer In NRCDB.SearchMaterialList
                        Dim MaterialRow As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow = NRCDB.GetMaterialByID(Material)
                        ' Matches on MFSubdiv_ID, whereas the subcategory node matches on
                        ' MSubcat_ID.
                        If MaterialRow.MFSubdiv_ID = SubDivID Then children_.Add(New MIBENIXMaterialViewModel(MaterialRow.MaterialType_ID, MaterialRow.MaterialTypeName, NRCDB, True))
                    Next
                Else
                    ' Full mode adds every material GetMaterialsForSubDiv returns, each
                    ' unfiltered.
                    Dim MaterialRows As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow() = NRCDB.GetMaterialsForSubDiv(SubDivID)
                    For Each MaterialRow In MaterialRows
                        children_.Add(New MIBENIXMaterialViewModel(MaterialRow.MaterialType_ID, MaterialRow.MaterialTypeName, NRCDB, False))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class

''' <summary>
''' Third level, reached from both routes. Its children are test nodes for this material, named by
''' the test's Sample_name.
''' </summary>
Public Class MIBENIXMaterialViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    Private UseSearchResults As Boolean
    ''' <summary>
    ''' The numeric form of ID. Tests are matched to this node through their MaterialType_ID column.
    ''' </summary>
    Public Property MaterialID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private NRCDB As MibenixDB
    Private children_ As ObservableCollection(Of IDBViewModel)

    Public Sub New(MaterialID As Integer, Name As String, ByVal NRCDB As MibenixDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.MaterialID = MaterialID
        ID = MaterialID.ToString
        Me.NRCDB = NRCDB
        Me.UseSearchResults = UseSearchResults
    End Sub

    Public Property Name() As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(ByVal value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property
    Public Property Children() As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)

                If UseSearchResults Then
                    ' Keeps the tests in SearchTestList whose MaterialType_ID equals MaterialID,
                    ' in list order.
                    For Each Test As Integer In NRCDB.SearchTestList
                        Dim TestRow As MIBENIX_Material_Emission_DatabaseDataSet.ETestRow = NRCDB.GetTestByID(Test)
                        If TestRow.MaterialType_ID = MaterialID Then children_.Add(New MIBENIXTestViewModel(TestRow.ETest_ID, TestRow.Sample_name, NRCDB, True))
                    Next
                Else
                    ' Full mode adds each row from GetTestsForMaterial, each as an unfiltered test
                    ' node.
                    Dim TestRows As MIBENIX_Material_Emission_DatabaseDataSet.ETestRow() = NRCDB.GetTestsForMaterial(MaterialID)
                    For Each TestRow In TestRows
                        children_.Add(New MIBENIXTestViewModel(TestRow.ETest_ID, TestRow.Sample_name, NRCDB, False))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class

''' <summary>
''' Fourth level. Its children are contaminant nodes, which are leaves.
''' </summary>
Public Class MIBENIXTestViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    Private UseSearchResults As Boolean
    Public Property TestID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private NRCDB As MibenixDB
    Private children_ As ObservableCollection(Of IDBViewModel)

    Public Sub New(TestID As Integer, Name As String, ByVal NRCDB As MibenixDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TestID = TestID
        ID = TestID.ToString
        Me.NRCDB = NRCDB
        Me.UseSearchResults = UseSearchResults
    End Sub

    Public Property Name() As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(ByVal value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property
    Public Property Children() As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    ' Keeps the contaminants in SearchContamList whose ETest_ID equals TestID.
                    For Each Contam As Integer In NRCDB.SearchContamList
                        Dim ContamRow As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow = NRCDB.GetContamByID(Contam)
                        If ContamRow.ETest_ID = TestID Then
                            ' A contaminant row carries a CAS value, but the displayed name comes
                            ' from the property row found by that CAS. Each child therefore costs
                            ' a second lookup, and contaminants sharing a CAS show the same name.
                            Dim PropertyRow As MIBENIX_Material_Emission_DatabaseDataSet.PropertyRow = NRCDB.GetPropertyRowForContam(ContamRow.CAS)
                            ' Contaminant nodes take no search flag because they load no children.
                            children_.Add(New MIBENIXContamViewModel(ContamRow.Contam_ID, PropertyRow.ContamName, NRCDB))
                        End If
                    Next
                Else
                    Dim ContamRows As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow() = NRCDB.GetContamsForTest(TestID)
                    For Each ContamRow In ContamRows
                        ' Full mode does the same CAS-to-name lookup for every row
                        ' GetContamsForTest returns.
                        Dim PropertyRow As MIBENIX_Material_Emission_DatabaseDataSet.PropertyRow = NRCDB.GetPropertyRowForContam(ContamRow.CAS)
                        children_.Add(New MIBENIXContamViewModel(ContamRow.Contam_ID, PropertyRow.ContamName, NRCDB))
                    Next
                End If
            End If
            Return children_
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class

''' <summary>
''' Leaf node: Children starts as an empty collection and only changes if a caller assigns one.
''' </summary>
Public Class MIBENIXContamViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    Public Property ContamID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private NRCDB As MibenixDB
    Private children_ As ObservableCollection(Of IDBViewModel)

    Public Sub New(ContamID As Integer, Name As String, ByVal NRCDB As MibenixDB)
        Name_ = Name
        Me.ContamID = ContamID
        ID = ContamID.ToString
        Me.NRCDB = NRCDB
    End Sub

    Public Property Name() As String Implements IDBViewModel.Name
        Get
            Return Name_
        End Get
        Set(ByVal value As String)
            Name_ = value
            OnPropertyChanged("Name")
        End Set
    End Property
    Public Property Children() As ObservableCollection(Of IDBViewModel) Implements IDBViewModel.Children
        Get
            ' Created empty on the first read, so a binding always receives a collection rather
            ' than Nothing.
            If children_ Is Nothing Then
                children_ = New ObservableCollection(Of IDBViewModel)
            End If
            Return children_
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class
