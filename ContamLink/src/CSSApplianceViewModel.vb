''' <summary>
''' Represents one appliance as a tree node whose children are test-condition nodes, created on the
''' first read of Children from the CombustionDB passed to the constructor. When UseSearchResults is
''' set, it walks the database's search test list and keeps only tests whose App_ID equals
''' ApplianceID. Otherwise it asks the database for all tests of the appliance. Either way, each
''' child is given the same database and the same search flag, so the whole subtree filters the same
''' way.
''' </summary>
Public Class CSSApplianceViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase
    Implements IDBViewModel

    ''' <summary>
    ''' Set once in the constructor; it picks how Children is loaded and is passed on unchanged to
    ''' every child test node.
    ''' </summary>
    Private UseSearchResults As Boolean

    Private _ApplianceID As Integer
    Public Property ApplianceID As Integer
        Get
            Return _ApplianceID
        End Get
        Set(value As Integer)
            _ApplianceID = value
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
            ' Children are built only once; later reads return the same collection, so changes in
            ' the database or search lists after the first read do not appear unless a new
            ' collection is assigned.
            If children_ Is Nothing Then
                children_ = New ObjectModel.ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    ' Example: with SearchTestList holding 3, 7 and 9 and only test 7 belonging to
                    ' this appliance, one child for test 7 is added; order follows the search
                    ' list.
                    For Each i As Integer In Me.CSSDB.SearchTestList
                        Dim test As Combustion_Source_StrengthDataSet.Test_ConditionsRow = Me.CSSDB.GetTestByID(i)
                        If test.App_ID = Me.ApplianceID Then
                            children_.Add(New CSSTestViewModel(test.Testcond_ID, test.Test_Conditons_Name, Me.CSSDB, True))
                        End If
                    Next
                Else
                    ' The lookup takes the appliance ID as text, so 12 is passed as "12".
                    For Each test As Combustion_Source_StrengthDataSet.Test_ConditionsRow In Me.CSSDB.GetTestsForAppliances(Me.ApplianceID.ToString)
                        children_.Add(New CSSTestViewModel(test.Testcond_ID, test.Test_Conditons_Name, CSSDB, False))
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

    Public Sub New(ByVal ApplianceID As Integer, ByVal Name As String, ByVal CSSDB As CombustionDB, ByVal UseSearchResults As Boolean)
        ' Writes the backing field so no Name change notification fires while the object is being
        ' built.
        Name_ = Name
        Me.ApplianceID = ApplianceID
        Me.ID = ApplianceID.ToString
        Me.CSSDB = CSSDB
        Me.UseSearchResults = UseSearchResults
    End Sub

End Class
