''' <summary>
''' Represents one test condition as a tree node whose children are emission-factor leaves, loaded
''' from the shared CombustionDB on the first read of Children. In search mode it walks the search
''' emission-factor list and keeps rows whose Testcond_ID equals TestID. Otherwise it loads all
''' emission factors for the test by its ID as text. In both branches each factor's display name
''' comes from the contaminant row found through its Prop_ID, not from the factor row.
''' </summary>
Public Class CSSTestViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase
    Implements IDBViewModel

    ''' <summary>
    ''' Picks between filtered and full loading; unlike the parent nodes, it is not passed to
    ''' children, since emission-factor nodes take no flag.
    ''' </summary>
    Private UseSearchResults As Boolean

    Private _TestID As Integer
    Public Property TestID As Integer
        Get
            Return _TestID
        End Get
        Set(value As Integer)
            _TestID = value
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
            ' Built once per node; each later read returns the same collection without querying
            ' again.
            If children_ Is Nothing Then
                children_ = New ObjectModel.ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    ' Example: SearchEmFactorList holding 10 and 11, with only 11 on this test,
                    ' gives one child for factor 11, named after its contaminant.
                    For Each i As Integer In Me.CSSDB.SearchEmFactorList
                        Dim EmFactor As Combustion_Source_StrengthDataSet.Emission_FactorsRow = Me.CSSDB.GetEmFactorByID(i)
                        If EmFactor.Testcond_ID = Me.TestID Then
                            ' One contaminant lookup is made for each kept factor; the resulting
                            ' name becomes the child's display name.
                            Dim contam As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow = Me.CSSDB.GetContamRowForEmFactor(EmFactor.Prop_ID)
                            children_.Add(New CSSEmFactorViewModel(EmFactor.EF_ID, contam.Name, CSSDB))
                        End If
                    Next
                Else
                    ' The TestID is passed as text, so 8 becomes "8".
                    For Each EmFactor As Combustion_Source_StrengthDataSet.Emission_FactorsRow In Me.CSSDB.GetEmFactorForTest(Me.TestID.ToString)
                        Dim contam As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow = Me.CSSDB.GetContamRowForEmFactor(EmFactor.Prop_ID)
                        children_.Add(New CSSEmFactorViewModel(EmFactor.EF_ID, contam.Name, CSSDB))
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

    Public Sub New(ByVal TestID As Integer, ByVal Name As String, ByVal CSSDB As CombustionDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TestID = TestID
        ' ID holds TestID as a string for IDBViewModel.
        Me.ID = TestID.ToString
        Me.CSSDB = CSSDB
        Me.UseSearchResults = UseSearchResults
    End Sub
End Class
