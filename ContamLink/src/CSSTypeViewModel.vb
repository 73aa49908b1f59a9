''' <summary>
''' Represents one appliance type as a tree node whose children are appliance nodes, built on the
''' first read of Children from the shared CombustionDB. In search mode it scans the search
''' appliance list and keeps appliances whose Type_ID equals TypeID. Otherwise it loads all
''' appliances of the type. Each child receives the same database and the same search flag.
''' </summary>
Public Class CSSTypeViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase
    Implements IDBViewModel

    Private UseSearchResults As Boolean

    ''' <summary>
    ''' Kept private with no property, so outside code sees the type only through the string ID.
    ''' </summary>
    Private TypeID As Integer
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
            ' Children are filled only on the first read; later reads return the cached
            ' collection.
            If children_ Is Nothing Then
                children_ = New ObjectModel.ObservableCollection(Of IDBViewModel)
                If UseSearchResults Then
                    ' Example: with SearchApplianceList holding 1, 4 and 6 and appliances 4 and 6
                    ' of this type, two children are added in that order.
                    For Each i As Integer In Me.CSSDB.SearchApplianceList
                        Dim app As Combustion_Source_StrengthDataSet.Appliance_SpecsRow = Me.CSSDB.GetApplianceByID(i)
                        If app.Type_ID = Me.TypeID Then
                            children_.Add(New CSSApplianceViewModel(app.App_ID, app.Appliance_Name, CSSDB, True))
                        End If
                    Next
                Else
                    For Each app As Combustion_Source_StrengthDataSet.Appliance_SpecsRow _
                        In Me.CSSDB.GetAppliancesForType(Me.TypeID.ToString)
                        children_.Add(New CSSApplianceViewModel(app.App_ID, app.Appliance_Name, CSSDB, False))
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

    Public Sub New(ByVal TypeID As Integer, ByVal Name As String, ByVal CSSDB As CombustionDB, ByVal UseSearchResults As Boolean)
        Name_ = Name
        Me.TypeID = TypeID
        ' ID repeats TypeID as text, e.g. 3 becomes "3".
        Me.ID = TypeID.ToString
        Me.CSSDB = CSSDB
        Me.UseSearchResults = UseSearchResults
    End Sub
End Class
