Imports System.Collections.ObjectModel
Imports ContamBase
Imports ContamBase.nsElements
Imports ContamBase.nsView
Imports ContamBase.nsViewModel
Imports Xunit

''' <summary>
''' Drives clsWizard without windows by mapping every dialog key in the shared ViewService to
''' PickingView. It also sets the shared ContamLinkWindowViewModel library and databases before each
''' RunWizard call. That state is Shared, so the setup must come first, and it stays changed after
''' the test.
''' </summary>
Public Class WizardTests

    ''' <summary>
    ''' Stands for the user at the wizard's dialogs: it picks the first existing species, and
    ''' keeps the model the wizard preselects, then cancels; it cancels the sub-source pick too,
    ''' and counts the open popups. (The source dialogs that follow use view models that need WPF,
    ''' which Mono lacks.)
    ''' </summary>
    Public Class PickingView
        Implements IViewVB, IPopupView

        ''' <summary>
        ''' The last source-pick view model shown, kept Shared so the test can inspect it after
        ''' RunWizard returns; any other dialog sets it to Nothing.
        ''' </summary>
        Public Shared Picked As SourcePickViewModel
        ''' <summary>
        ''' Open increments and Close decrements this count, so zero means every popup opened was
        ''' closed.
        ''' </summary>
        Public Shared OpenPopups As Integer
        Public Property DataContext As Object Implements IViewVB.DataContext
        Public Property Owner As Object Implements IViewVB.Owner

        Public Function ShowDialog() As Boolean? Implements IViewVB.ShowDialog
            ' Clearing CreateSpecies makes the species dialog use an existing species.
            If TypeOf DataContext Is PickSpeciesViewModel Then DataContext.CreateSpecies = False
            Picked = TryCast(DataContext, SourcePickViewModel)
            ' Accepts every dialog except the source pick and the sub-source pick, which are
            ' cancelled.
            Return Picked Is Nothing AndAlso Not TypeOf DataContext Is PickSubSourcesViewModel
        End Function

        Public Sub Open(AssociatedWindow As Object, ItemList As ObservableCollection(Of KeyValuePair(Of String, String))) Implements IPopupView.Open
            OpenPopups += 1
        End Sub

        Public Sub Close() Implements IPopupView.Close
            OpenPopups -= 1
        End Sub
    End Class

    <Fact>
    Public Sub PicksASpeciesAndPreselectsTheModelOfADatabaseRecord()
        ContamLinkWindowViewModel.ViewService = New ViewService
        ' Each key must be added before a view type is set for it.
        For Each id In {"PickSpecies", "PickSourceModel", "PickSubSources", "dataPopup"}
            ContamLinkWindowViewModel.ViewService.AddKey(id)
            ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(PickingView))
        Next
        ' The library needs one species, VOC, for the species dialog to pick.
        ContamLinkWindowViewModel.ContamLibrary = New clsContamLibrary(clsContamLibrary.lib_type.SourceSink)
        Dim species As New Species With {.Name = "VOC"}
        ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Add(species.NameElement, species)

        ContamLinkWindowViewModel.myIaqDB = New IaqDB(Create("EPA", EpaDBTests.Rows))
        ' Contaminant 2 uses model 1, the constant equation, so the wizard preselects Constant.
        ' The run then returns False because the source pick is cancelled.
        Assert.False(New clsWizard().RunWizard(ContamLinkWindowViewModel.DBType.EPA, False, "2"))
        Assert.True(PickingView.Picked.Constant)
        ' The run with True and test 1000 also ends cancelled, and the counter back at zero shows
        ' that its popups were closed.
        Assert.False(New clsWizard().RunWizard(ContamLinkWindowViewModel.DBType.EPA, True, "1000"))
        Assert.Equal(0, PickingView.OpenPopups)

        ContamLinkWindowViewModel.myPdDB = New PartDepDB(Create("PartDep", PartDepDBTests.Rows))
        Assert.False(New clsWizard().RunWizard(ContamLinkWindowViewModel.DBType.PartDep, False, "2"))
        ' Deposition parameter 2 leads the wizard to preselect deposition velocity, with the
        ' constant option disabled.
        Assert.True(PickingView.Picked.DepVel)
        Assert.False(PickingView.Picked.ConstantEnabled)
    End Sub

End Class
