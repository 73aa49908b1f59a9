' Lazily loaded tree nodes over PartCoefDB, built the same way as the MIBENIX tree: each node
' keeps an ID, a name and the PartCoefDB instance it was given, and fills Children on the first
' read. One route runs from material type to material to partition coefficient, with the
' coefficient nodes as leaves named after their chemical. Another route starts from a reference
' and lists its test facilities. The UseSearchResults flag set at the top is handed to each child
' that loads children of its own, so a search tree stays limited to PartCoefDB's Search*List
' collections.
Imports System.Collections.ObjectModel
Imports ContamBase.nsViewModel
Imports ContamBase

Public Class PartCoefMaterialTypeViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    ''' <summary>
    ''' Set in the constructor and copied to every material node this type creates.
    ''' </summary>
    Private UseSearchResults As Boolean
    Public Property MaterialTypeID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private PartCoefDB As PartCoefDB
    ''' <summary>
    ''' Cached after the first read of Children. A node that is already built does not pick up later
    ''' changes to PartCoefDB's search lists.
    ''' </summary>
    Private children_ As ObservableCollection(Of IDBViewModel)

    Public Sub New(MaterialTypeID As Integer, Name As String, ByVal PartCoefDB As PartCoefDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.MaterialTypeID = MaterialTypeID
        ID = MaterialTypeID.ToString
        Me.PartCoefDB = PartCoefDB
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
                    ' Walks all of SearchMaterialList and keeps the materials whose Material_Type
                    ' equals MaterialTypeID, in list order. For example, a list of 10, 11, 20,
                    ' where only 20 has Material_Type 4, gives type 4 a single child: material 20.
                    For Each Material As Integer In PartCoefDB.SearchMaterialList
                        Dim MaterialRow As Partition_CoefficientsDataSet.MaterialRow = PartCoefDB.GetMaterialByID(Material)
                        If MaterialRow.Material_Type = MaterialTypeID Then children_.Add(New PartCoefMaterialViewModel(MaterialRow.Material_ID, MaterialRow.Material_Name, PartCoefDB, True))
                    Next
                Else
                    ' Full mode adds every material GetMaterialsForMaterialType returns, each
                    ' unfiltered.
                    Dim MaterialRows As Partition_CoefficientsDataSet.MaterialRow() = PartCoefDB.GetMaterialsForMaterialType(MaterialTypeID)
                    For Each MaterialRow In MaterialRows
                        children_.Add(New PartCoefMaterialViewModel(MaterialRow.Material_ID, MaterialRow.Material_Name, PartCoefDB, False))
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

Public Class PartCoefMaterialViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    Private UseSearchResults As Boolean
    ''' <summary>
    ''' A public field rather than a property. Assigning to it raises no notification and leaves ID
    ''' as set in the constructor.
    ''' </summary>
    Public MaterialID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private PartCoefDB As PartCoefDB
    Private children_ As ObservableCollection(Of IDBViewModel)

    Public Sub New(MaterialID As Integer, Name As String, ByVal PartCoefDB As PartCoefDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.MaterialID = MaterialID
        ID = MaterialID.ToString
        Me.PartCoefDB = PartCoefDB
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
                    ' Walks all of SearchPartCoefList for each expanded material, one
                    ' GetPartCoefByID lookup per entry.
                    For Each PartCoef As Integer In PartCoefDB.SearchPartCoefList
                        Dim PartCoefRow As Partition_CoefficientsDataSet.Partition_CoefficientRow = PartCoefDB.GetPartCoefByID(PartCoef)
                        ' The coefficient row's Material_Name field is compared with the numeric
                        ' MaterialID. Its Chemical_Name field is then the key passed to
                        ' GetChemicalByID, and the node is labelled with the chemical row's
                        ' Chemical_Name.
                        If PartCoefRow.Material_Name = MaterialID Then
                            Dim ChemicalRow As Partition_CoefficientsDataSet.ChemicalRow = PartCoefDB.GetChemicalByID(PartCoefRow.Chemical_Name)
                            children_.Add(New PartCoefPartCoefViewModel(PartCoefRow.Partition_Coefficient_ID, ChemicalRow.Chemical_Name, PartCoefDB))
                        End If
                    Next
                Else
                    ' Full mode does the same chemical lookup once for each coefficient
                    ' GetPartCoefsForMaterial returns.
                    Dim PartCoefRows As Partition_CoefficientsDataSet.Partition_CoefficientRow() = PartCoefDB.GetPartCoefsForMaterial(MaterialID)
                    For Each PartCoefRow In PartCoefRows
                        Dim ChemicalRow As Partition_CoefficientsDataSet.ChemicalRow = PartCoefDB.GetChemicalByID(PartCoefRow.Chemical_Name)
                        children_.Add(New PartCoefPartCoefViewModel(PartCoefRow.Partition_Coefficient_ID, ChemicalRow.Chemical_Name, PartCoefDB))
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
''' Leaf for one partition coefficient. It takes no search flag, and Children stays empty unless
''' assigned.
''' </summary>
Public Class PartCoefPartCoefViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    Public Property PartCoefID As Integer
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private PartCoefDB As PartCoefDB
    Private children_ As ObservableCollection(Of IDBViewModel)

    Public Sub New(PartCoefID As Integer, Name As String, ByVal PartCoefDB As PartCoefDB)
        Name_ = Name
        Me.PartCoefID = PartCoefID
        ID = PartCoefID.ToString
        Me.PartCoefDB = PartCoefDB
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
            End If
            Return children_
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            children_ = value
            OnPropertyChanged("Children")
        End Set
    End Property
End Class

Public Class PartCoefReferenceViewModel
    Inherits ViewModelBase
    Implements IDBViewModel
    Private UseSearchResults As Boolean
    ''' <summary>
    ''' A string key, unlike the integer IDs used elsewhere, so ID takes it directly with no
    ''' conversion.
    ''' </summary>
    Public Property ReferenceID As String
    Public Property ID() As String Implements IDBViewModel.ID
    Private Name_ As String
    Private PartCoefDB As PartCoefDB
    Private children_ As ObservableCollection(Of IDBViewModel)

    Public Sub New(ReferenceID As String, Name As String, ByVal PartCoefDB As PartCoefDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.ReferenceID = ReferenceID
        ID = ReferenceID
        Me.PartCoefDB = PartCoefDB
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
                    ' SearchTestFacilityList holds string IDs. Only facilities whose Reference
                    ' equals ReferenceID are kept, compared as strings, in list order.
                    For Each TestFacility As String In PartCoefDB.SearchTestFacilityList
                        Dim TestFacilityRow As Partition_CoefficientsDataSet.Test_FacilityRow = PartCoefDB.GetTestFacilityByID(TestFacility)
                        ' Test_Facility_ID is passed as both the ID and the display name, so a
                        ' facility is shown by its ID.
                        If TestFacilityRow.Reference = ReferenceID Then children_.Add(New PartCoefTestFacilityViewModel(TestFacilityRow.Test_Facility_ID, TestFacilityRow.Test_Facility_ID, PartCoefDB, True))
                    Next
                Else
                    ' Full mode adds every facility GetTestFacilitiesForReference returns, each
                    ' unfiltered.
                    Dim TestFacilityRows As Partition_CoefficientsDataSet.Test_FacilityRow() = PartCoefDB.GetTestFacilitiesForReference(ReferenceID)
                    For Each TestFacilityRow In TestFacilityRows
                        children_.Add(New PartCoefTestFacilityViewModel(TestFacilityRow.Test_Facility_ID, TestFacilityRow.Test_Facility_ID, PartCoefDB, False))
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
