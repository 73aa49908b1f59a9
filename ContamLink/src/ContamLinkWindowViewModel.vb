Imports ContamBase
Imports ContamBase.nsView
Imports ContamBase.nsViewModel
Imports ContamBase.nsElements
Imports ContamBase.nsElements.nsSourceSinkElements
Imports ContamBase.nsExtensionMethods
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.IO
Imports System.Windows

''' <summary>
''' View model for the main window. It opens one database at a time for browsing and searching,
''' shows the details of the selected record, and edits the species and source/sink elements of the
''' library.
''' </summary>
Public Class ContamLinkWindowViewModel
    Inherits nsViewModel.ViewModelBase

    Public Enum TreeToUse
        browse
        search
    End Enum
    ''' <summary>
    ''' Full paths of the five database files. They are loaded from the config file at start and
    ''' saved back on exit.
    ''' </summary>
    Dim EpaDBPath, MibenixDBPath, CssDBPath, PartCoefDBPath, PartDepDBPath As String
    ''' <summary>
    ''' DatabaseFilename holds the full path of the database opened most recently. OpenDatabase sets
    ''' it from the matching stored path before it builds the database object, and the window title
    ''' is made from its file name part after each successful open.
    ''' </summary>
    Friend DatabaseFilename As String

    ''' <summary>
    ''' DBType tells SearchDB which parameter set and which shared database object to use, and
    ''' CreateSource passes it on to the wizard. None is the starting value and the value restored
    ''' after a failed load.
    ''' </summary>
    Public Enum DBType
        EPA
        MIBENIX
        CSS
        PartDep
        PartCoef
        None
    End Enum

    ''' <summary>
    ''' None means no database is open, and SearchDB refuses to run in that state.
    ''' </summary>
    Dim enumCurrentDBType As DBType = DBType.None
    ''' <summary>
    ''' Reads and writes go through enumCurrentDBType. The setter clears SearchResultRecords on
    ''' every assignment, even one that repeats the current value, so reopening a database of the
    ''' same type also drops the earlier result IDs.
    ''' </summary>
    Friend Property CurrentDBType() As DBType
        Get
            Return enumCurrentDBType
        End Get
        Set(ByVal value As DBType)
            enumCurrentDBType = value
            ' Record IDs from a search belong to the database they came from, so any change of
            ' database type discards them.
            SearchResultRecords.Clear()
        End Set
    End Property
    ''' <summary>
    ''' Record IDs returned by the last search in the current database.
    ''' </summary>
    Friend SearchResultRecords As New List(Of Integer)

    ''' <summary>
    ''' One wizard instance serves every CreateSource call. Each run receives the database type, the
    ''' super-source choice and the ID of the selected node, and reports success through its Boolean
    ''' result.
    ''' </summary>
    Friend myWizard As New clsWizard

    ''' <summary>
    ''' These are shared, so there is one of each per process, and each is replaced when its
    ''' database type is opened. Constructing another view model also replaces ContamLibrary and
    ''' MainWindowView.
    ''' </summary>
    Public Shared myCombustionDB As CombustionDB
    ''' <summary>
    ''' SearchDB picks among these shared objects by CurrentDBType, while the two node-selection
    ''' methods pick by the runtime type of the node. Opening another database type leaves the
    ''' earlier object referenced here rather than setting it to Nothing.
    ''' </summary>
    Public Shared myMibenixDB As MibenixDB
    Public Shared myIaqDB As IaqDB
    Public Shared myPdDB As PartDepDB
    Public Shared myPcDB As PartCoefDB
    ''' <summary>
    ''' SpeciesList, SourceList, MaxDescrLength and LibraryDescription all read through this shared
    ''' library. Replacing it therefore needs the change notices that NewLibrary raises before
    ''' bindings show the new content.
    ''' </summary>
    Public Shared ContamLibrary As ContamBase.clsContamLibrary

    ''' <summary>
    ''' Only the file name is stored here. Both config methods join it to the per-user folder, and
    ''' ReadConfigFile also joins it to the executable's folder to find a seed copy.
    ''' </summary>
    Dim configfile As String = "contamlink.cfg"

    ''' <summary>
    ''' These remember the last node passed to each selection method, including Nothing.
    ''' CreateSource reads one of them according to its TreeToUse argument.
    ''' </summary>
    Dim currentSearchTreeNode As IDBViewModel
    Dim currentBrowseTreeNode As IDBViewModel

    ''' <summary>
    ''' Every dialog opened in this class gets this view as its Owner, so each one opens over the
    ''' main window.
    ''' </summary>
    Public Shared MainWindowView As IViewVB
    ''' <summary>
    ''' GetView is asked only for keys registered in the constructor. One ViewService is shared by
    ''' the whole process, and the constructor replaces it.
    ''' </summary>
    Public Shared ViewService As ViewService

    ''' <summary>
    ''' The config is read here, before anything uses the database paths. The library starts empty
    ''' as a source/sink library.
    ''' </summary>
    Public Sub New(ByVal MainWindowView As IViewVB)
        ' The class name qualifies the shared field, because the parameter has the same name and
        ' would otherwise hide it.
        ContamLinkWindowViewModel.MainWindowView = MainWindowView

        ' The library is built before anything else in the constructor. Properties that read
        ' through it, such as SpeciesList and LibraryDescription, can then be bound as soon as the
        ' view attaches.
        ContamLibrary = New ContamBase.clsContamLibrary(ContamBase.clsContamLibrary.lib_type.SourceSink)

        ' ReadConfigFile catches its own errors and shows a message. The constructor therefore
        ' continues even when the config cannot be read, and the paths that were not read stay
        ' Nothing.
        ReadConfigFile()

        WindowTitle = "ContamLink"
        ' Going through the property also sets LibraryFilename to the file name of the empty path,
        ' which is empty as well, so both bindings start blank.
        LibraryFilepath = ""

        ' OpenDatabase calls Clear on these three collections, so they must exist before the first
        ' database opens. BrowseList is not created here and stays Nothing until a database loads.
        BrowseDetailList = New ObservableCollection(Of KeyValuePair(Of String, String))
        SearchDetailList = New ObservableCollection(Of KeyValuePair(Of String, String))
        SearchList = New ObservableCollection(Of IDBViewModel)

        ' ChangeMIBENIXView reads this value when a MIBENIX database opens, so the first MIBENIX
        ' browse tree is grouped by category.
        MIBENIXView = MibenixDB.enuView.Category
        ' This is set directly because the MIBENIXView setter skips its flag updates when the value is
        ' unchanged.
        CategoriesChecked = True

        PartCoefView = PartCoefDB.enuView.Material
        ' This is set directly because the PartCoefView setter skips its flag updates when the
        ' value is unchanged.
        MaterialsChecked = True

        ' Every view name passed to GetView in this class is registered in this list.
        ViewService = New ViewService
        ViewService.AddKey("DBSelect")
        ViewService.AddKey("PickSourceModel")
        ViewService.AddKey("PickSpecies")
        ViewService.AddKey("PickSubSources")
        ViewService.AddKey("Search")
        ViewService.AddKey("EditBLD")
        ViewService.AddKey("EditBRS")
        ViewService.AddKey("EditCSS")
        ViewService.AddKey("EditCUT")
        ViewService.AddKey("EditDRS")
        ViewService.AddKey("EditDVR")
        ViewService.AddKey("EditDVS")
        ViewService.AddKey("EditEDS")
        ViewService.AddKey("EditPKM")
        ViewService.AddKey("EditPLM")
        ViewService.AddKey("EditPRS")
        ViewService.AddKey("EditSpecies")
        ViewService.AddKey("EditSUP")
        ViewService.AddKey("dataPopup")
        ' The super source dialog's Edit and New buttons run the Library tab's flows.
        SuperSourceViewModel.EditSource = AddressOf EditSource
        ' The return value of NewSource lets the super source dialog receive the created source,
        ' or Nothing when either dialog was cancelled.
        SuperSourceViewModel.NewSource = AddressOf NewSource
    End Sub

#Region "Database User Functions"

    ''' <summary>
    ''' Shows the database picker and loads the chosen database into the browse tree, replacing
    ''' whatever was open. Any failure shows the error and leaves no database type set.
    ''' </summary>
    Public Sub OpenDatabase()
        Dim selectionView As IViewVB
        ' A fresh dialog view model is made for each call. It gets the file name of each stored
        ' path for display and the full paths, which it hands back, possibly changed, when the
        ' user presses OK.
        Dim vm As New DBSelectViewModel
        Try
            ' The view is fetched inside the Try, so a failure to create the dialog is reported
            ' through the same catch as a failed load.
            selectionView = ViewService.GetView("DBSelect")
            ' Path.GetFileName returns Nothing for a Nothing path, so a database whose path was
            ' never configured shows blank in the picker.
            vm.CSSDB = System.IO.Path.GetFileName(CssDBPath)
            vm.EPADB = System.IO.Path.GetFileName(EpaDBPath)
            vm.NRCDB = System.IO.Path.GetFileName(MibenixDBPath)
            vm.PartCoefDB = System.IO.Path.GetFileName(PartCoefDBPath)
            vm.PartDepDB = System.IO.Path.GetFileName(PartDepDBPath)

            vm.CSSDBFullpath = CssDBPath
            vm.EPADBFullpath = EpaDBPath
            vm.NRCDBFullpath = MibenixDBPath
            vm.PartCoefDBFullpath = PartCoefDBPath
            vm.PartDepDBFullpath = PartDepDBPath

            ' The dialog is bound to vm before it is shown, and its Owner keeps it modal over the
            ' main window.
            selectionView.DataContext = vm
            selectionView.Owner = MainWindowView
            ' Everything below runs only on OK. On cancel the stored paths, the open database and
            ' its view toggles stay unchanged.
            If selectionView.ShowDialog Then
                ' All four view toggles start disabled. Only the MIBENIX and PartCoef branches
                ' below turn their own pair back on.
                MaterialsEnabled = False
                ReferencesEnabled = False
                CategoriesEnabled = False
                DivisionsEnabled = False

                ' The detail panels and the search tree are emptied in place. The browse tree is
                ' replaced as a whole collection in the branch that opens a database.
                BrowseDetailList.Clear()
                SearchDetailList.Clear()
                SearchList.Clear()

                ' The dialog's paths are kept whether or not each database is opened, and
                ' WriteConfigFile saves them on exit.
                CssDBPath = vm.CSSDBFullpath
                EpaDBPath = vm.EPADBFullpath
                MibenixDBPath = vm.NRCDBFullpath
                PartCoefDBPath = vm.PartCoefDBFullpath
                PartDepDBPath = vm.PartDepDBFullpath

                ' The Open flags are tested in this fixed order, and only the first one that is
                ' true is acted on. If none is true, no branch runs and the browse tree and
                ' database type stay as they were.
                If vm.OpenEPA Then
                    DatabaseFilename = EpaDBPath
                    ' The type is set before the database object is built. Its setter clears the
                    ' search results left from the previous database.
                    CurrentDBType = DBType.EPA
                    ' If the IaqDB constructor throws, control goes to the Catch. There
                    ' CurrentDBType, already set to EPA, is set back to None.
                    myIaqDB = New IaqDB(DatabaseFilename)

                    ' Each category row becomes one top-level browse node. The last constructor
                    ' argument is False for every browse-tree node and True for every search-tree
                    ' node built in this class.
                    Dim mycats = myIaqDB.GetAllCategories
                    ' A new collection is assigned instead of clearing the old one, so the
                    ' BrowseList setter raises its change notice and the tree rebinds.
                    BrowseList = New ObservableCollection(Of IDBViewModel)
                    For Each mycat As EPA_Sources_of_Indoor_Air_EmissionsDataSet.CategoryRow In mycats
                        BrowseList.Add(New EPACategoryViewModel(mycat.CategoryID, mycat.category, myIaqDB, False))
                    Next
                ElseIf vm.OpenMIBENIX Then
                    DatabaseFilename = MibenixDBPath
                    CurrentDBType = DBType.MIBENIX

                    myMibenixDB = New MibenixDB(DatabaseFilename)
                    ' The rebuild uses the MIBENIXView chosen last, so reopening a MIBENIX
                    ' database keeps the user's category or division grouping.
                    ChangeMIBENIXView()
                    ' Only the two MIBENIX grouping toggles are turned back on. The PartCoef pair
                    ' stays disabled from the reset above.
                    CategoriesEnabled = True
                    DivisionsEnabled = True
                ElseIf vm.OpenCSS Then
                    DatabaseFilename = CssDBPath
                    CurrentDBType = DBType.CSS

                    myCombustionDB = New CombustionDB(DatabaseFilename)

                    ' The rows are returned as an array typed by the dataset, and each category
                    ' row becomes one top-level browse node.
                    Dim mycats As Combustion_Source_StrengthDataSet.CategoryRow() = myCombustionDB.GetAllCategories
                    BrowseList = New ObservableCollection(Of IDBViewModel)
                    For Each mycat As Combustion_Source_StrengthDataSet.CategoryRow In mycats
                        BrowseList.Add(New CSSCategoryViewModel(mycat.Cat_ID, mycat.Category, myCombustionDB, False))
                    Next
                ElseIf vm.OpenPartDep Then
                    DatabaseFilename = PartDepDBPath
                    CurrentDBType = DBType.PartDep

                    myPdDB = New PartDepDB(DatabaseFilename)

                    ' Particle deposition data is browsed from test facilities downward, so the
                    ' facilities form the top level of the tree.
                    Dim mytfs As Particle_DepositionDataSet.Test_FacilityRow() = myPdDB.GetTestFacs
                    BrowseList = New ObservableCollection(Of IDBViewModel)
                    For Each mytf As Particle_DepositionDataSet.Test_FacilityRow In mytfs
                        ' The facility ID is passed as both the ID and the label of the node.
                        BrowseList.Add(New PartDepTestFacViewModel(mytf.TestFacilityID, mytf.TestFacilityID, myPdDB, False))
                    Next
                ElseIf vm.OpenPartCoef Then
                    DatabaseFilename = PartCoefDBPath
                    CurrentDBType = DBType.PartCoef

                    myPcDB = New PartCoefDB(DatabaseFilename)
                    ' The rebuild uses the current PartCoefView, which the constructor sets to
                    ' material grouping.
                    ChangePartCoefView()
                    MaterialsEnabled = True
                    ReferencesEnabled = True
                End If
                ' The title shows only the file name of the database just opened.
                WindowTitle = "ContamLink - " & System.IO.Path.GetFileName(DatabaseFilename)
            End If
        Catch
            ' Err.Description gives the message of the exception caught by this untyped Catch.
            MessageBox.Show("An error occurred when trying to load the database." & vbNewLine & Err.Description)
            ' The title goes back to the bare program name, so it no longer names a database that
            ' failed to load.
            WindowTitle = "ContamLink"
            ' With the type back at None, SearchDB refuses to run until another database loads.
            CurrentDBType = DBType.None
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds both trees for the current MIBENIX view. Call this after changing MIBENIXView.
    ''' </summary>
    Public Sub ChangeMIBENIXView()
        ' The browse tree is rebuilt before the search tree. Both helpers read myMibenixDB, which
        ' is Nothing until a MIBENIX database has been opened.
        ChangeMIBENIXBrowseView()
        ChangeMIBENIXSearchView()
    End Sub

    ''' <summary>
    ''' The BrowseList property is replaced with a new collection of top-level nodes grouped by the
    ''' current MIBENIXView.
    ''' </summary>
    Private Sub ChangeMIBENIXBrowseView()
        ' Any value other than Category builds the division tree.
        If MIBENIXView = MibenixDB.enuView.Category Then
            Dim cats = myMibenixDB.GetAllCategories
            BrowseList = New ObservableCollection(Of IDBViewModel)
            For Each mycat In cats
                BrowseList.Add(New MIBENIXCategoryViewModel(mycat.MCat_ID, mycat.MCatName, myMibenixDB, False))
            Next
        Else
            Dim Divs = myMibenixDB.GetAllDivisions
            BrowseList = New ObservableCollection(Of IDBViewModel)
            For Each mydiv In Divs
                BrowseList.Add(New MIBENIXDivisionViewModel(mydiv.MFDiv_ID, mydiv.DivName, myMibenixDB, False))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Unlike the browse rebuild, this clears the existing SearchList in place and refills it.
    ''' SearchDB assigns a fresh collection just before calling it, so either way the tree ends up
    ''' holding only the current results.
    ''' </summary>
    Private Sub ChangeMIBENIXSearchView()
        ' The search tree is left untouched while SearchContamList is Nothing. Otherwise it is
        ' cleared and rebuilt for the current view.
        If myMibenixDB.SearchContamList IsNot Nothing Then
            SearchList.Clear()
            If MIBENIXView = MibenixDB.enuView.Category Then
                ' SearchCategoryList holds category IDs filled by FillSearchLists. Each ID is
                ' looked up again to get its display name.
                For Each cat As Integer In myMibenixDB.SearchCategoryList
                    Dim myCat = myMibenixDB.GetCategoryByID(cat)
                    SearchList.Add(New MIBENIXCategoryViewModel(myCat.MCat_ID, myCat.MCatName, myMibenixDB, True))
                Next
            Else
                ' The same rebuild, grouped by the division IDs that FillSearchLists collected for
                ' the last search.
                For Each div As Integer In myMibenixDB.SearchDivisionList
                    Dim mydiv = myMibenixDB.GetDivisionByID(div)
                    SearchList.Add(New MIBENIXDivisionViewModel(mydiv.MFDiv_ID, mydiv.DivName, myMibenixDB, True))
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both trees for the current PartCoef view. Call this after changing PartCoefView.
    ''' </summary>
    Public Sub ChangePartCoefView()
        ' Both helpers read myPcDB, which is Nothing until a PartCoef database has been opened.
        ChangePartCoefBrowseView()
        ChangePartCoefSearchView()
    End Sub

    ''' <summary>
    ''' The BrowseList property is replaced with a new collection of top-level nodes for the current
    ''' PartCoefView.
    ''' </summary>
    Private Sub ChangePartCoefBrowseView()
        ' Material grouping is tested first, and any other view value builds the reference tree.
        If PartCoefView = PartCoefDB.enuView.Material Then
            Dim mats = myPcDB.GetAllMaterialTypes
            BrowseList = New ObservableCollection(Of IDBViewModel)
            For Each mymat In mats
                BrowseList.Add(New PartCoefMaterialTypeViewModel(mymat.Material_type_ID, mymat.Material_Type, myPcDB, False))
            Next
        Else
            Dim refs = myPcDB.GetAllReferences
            BrowseList = New ObservableCollection(Of IDBViewModel)
            For Each ref In refs
                ' Reference_ID is passed as both the ID and the label of the node.
                BrowseList.Add(New PartCoefReferenceViewModel(ref.Reference_ID, ref.Reference_ID, myPcDB, False))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Like ChangeMIBENIXSearchView, this clears SearchList in place and rebuilds it from the lists
    ''' of the last search.
    ''' </summary>
    Private Sub ChangePartCoefSearchView()
        ' The search tree is left untouched while SearchPartCoefList is Nothing. Otherwise it is
        ' cleared and rebuilt for the current view.
        If myPcDB.SearchPartCoefList IsNot Nothing Then
            SearchList.Clear()
            If PartCoefView = PartCoefDB.enuView.Material Then
                ' Material type IDs from the last search are looked up one by one to get their
                ' names.
                For Each mattype As Integer In myPcDB.SearchMaterialTypeList
                    Dim myMattyp = myPcDB.GetMaterialTypeByID(mattype)
                    SearchList.Add(New PartCoefMaterialTypeViewModel(myMattyp.Material_type_ID, myMattyp.Material_Type, myPcDB, True))
                Next
            Else
                ' A reference is identified by its string, which serves as both its ID and its
                ' label.
                For Each ref As String In myPcDB.SearchReferenceList
                    SearchList.Add(New PartCoefReferenceViewModel(ref, ref, myPcDB, True))
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Offers the search fields of the open database type and collects conditions from the search
    ''' dialog. It then rebuilds the search tree from the matching records.
    ''' </summary>
    Public Sub SearchDB()

        ' The conditions returned by the dialog are appended between this opening bracket and the
        ' closing one, with nothing inserted between them here. Any joining words and spacing must
        ' already be in each entry.
        Dim whereclause As String = "WHERE ( "
        ' This check runs before any dialog is built, so with no database open the user sees only
        ' the message.
        If CurrentDBType = DBType.None Then
            MessageBox.Show("A database must be open to search.")
            Exit Sub
        End If
        ' A new dialog view model is made for every search, so conditions from an earlier search
        ' are not carried over.
        Dim vm As New SearchWindowViewModel
        Dim view As IViewVB = ViewService.GetView("Search")
        view.DataContext = vm
        view.Owner = MainWindowView
        ' ParameterList feeds the field choices offered in the dialog. Each entry pairs a display
        ' label, a Text or Numeric type, and the column reference used in the query.
        vm.ParameterList = New List(Of SearchParameter)
        ' None cannot reach this point because of the check above, so each of the five remaining
        ' database types has its own parameter list.
        Select Case CurrentDBType
            Case DBType.EPA
                ' The third argument is table and column text that goes into the WHERE clause as
                ' it stands. Square brackets quote names that contain spaces or symbols. Any edit
                ' to this text must match the column name in the database file character for
                ' character.
                vm.ParameterList.Add(New SearchParameter("Category", SearchParameter.enuParamType.Text, "Category.Category"))
                vm.ParameterList.Add(New SearchParameter("Material Type", SearchParameter.enuParamType.Text, "Types.Type"))
                vm.ParameterList.Add(New SearchParameter("NAICS", SearchParameter.enuParamType.Text, "Material.NAICS"))
                vm.ParameterList.Add(New SearchParameter("Contaminant Name", SearchParameter.enuParamType.Text, "Property.ContamName"))
                vm.ParameterList.Add(New SearchParameter("CASN", SearchParameter.enuParamType.Text, "Property.CASN"))
                vm.ParameterList.Add(New SearchParameter("Molecular Weight", SearchParameter.enuParamType.Numeric, "Property.[Molecular weight]"))
                vm.ParameterList.Add(New SearchParameter("Test Facility Type", SearchParameter.enuParamType.Text, "Testcond.[Test Facility Type]"))
                vm.ParameterList.Add(New SearchParameter("Sample Substrate", SearchParameter.enuParamType.Text, "ETest.[Sample substrate]"))
                vm.ParameterList.Add(New SearchParameter("Product Age (h)", SearchParameter.enuParamType.Numeric, "ETest.[Product Age (h)]"))
                vm.ParameterList.Add(New SearchParameter("Temperature (C)", SearchParameter.enuParamType.Numeric, "Testcond.[Temperature ( C)]"))
                vm.ParameterList.Add(New SearchParameter("Relative Humidity (%)", SearchParameter.enuParamType.Numeric, "Testcond.[Humidity (%)]"))
                vm.ParameterList.Add(New SearchParameter("Air Change Rate (1/h)", SearchParameter.enuParamType.Numeric, "Testcond.[Air change rate (1/h)]"))
                vm.ParameterList.Add(New SearchParameter("Source Model Type", SearchParameter.enuParamType.Text, "Equation.[Source Model Type]"))
                vm.ParameterList.Add(New SearchParameter("Reference Name", SearchParameter.enuParamType.Text, "Reference.[Reference name]"))
                vm.ParameterList.Add(New SearchParameter("Degree of Reference", SearchParameter.enuParamType.Text, "Reference.[Reference degree]"))

            ' The MIBENIX list mixes material hierarchy fields (type, category, division,
            ' subdivision, subcategory) with test and contaminant fields.
            Case DBType.MIBENIX
                vm.ParameterList.Add(New SearchParameter("Equation Description", SearchParameter.enuParamType.Text, "Equation.Description"))
                vm.ParameterList.Add(New SearchParameter("Sample Substrate", SearchParameter.enuParamType.Text, "ETest.[Sample substrate]"))
                vm.ParameterList.Add(New SearchParameter("Material Type", SearchParameter.enuParamType.Text, "Material.MaterialTypeName"))
                vm.ParameterList.Add(New SearchParameter("Material Category", SearchParameter.enuParamType.Text, "MCategory.MCatName"))
                vm.ParameterList.Add(New SearchParameter("Material Division", SearchParameter.enuParamType.Text, "MFDivision.DivName"))
                vm.ParameterList.Add(New SearchParameter("Material Subdivision", SearchParameter.enuParamType.Text, "MFSubdiv.SubdivName"))
                vm.ParameterList.Add(New SearchParameter("Material Subcatergory", SearchParameter.enuParamType.Text, "MSubcat.MSubcatName"))
                vm.ParameterList.Add(New SearchParameter("Contaminant Name", SearchParameter.enuParamType.Text, "Property.ContamName"))
                vm.ParameterList.Add(New SearchParameter("Air Change Rate", SearchParameter.enuParamType.Numeric, "Testcond.[Air change rate]"))

            ' The particle deposition parameters reference bracketed table names because several
            ' of those tables have spaces in their names.
            Case DBType.PartDep
                vm.ParameterList.Add(New SearchParameter("Test Facility Type", SearchParameter.enuParamType.Text, "[Test Facility].TestFacilityType"))
                vm.ParameterList.Add(New SearchParameter("Area/Volume Ratio (1/m)", SearchParameter.enuParamType.Numeric, "[Test Facility].[Area/Volume Ratio (1/m)]"))
                vm.ParameterList.Add(New SearchParameter("Air Change Rate (1/h)", SearchParameter.enuParamType.Numeric, "[Deposition Parameter].[Air Change Rate (1/h)]"))
                vm.ParameterList.Add(New SearchParameter("Mixing Mechanism", SearchParameter.enuParamType.Text, "[Test Facility].[Mixing Mechanism]"))
                vm.ParameterList.Add(New SearchParameter("ParticleID", SearchParameter.enuParamType.Text, "Particle.ParticleID"))
                vm.ParameterList.Add(New SearchParameter("Mean Diameter (um)", SearchParameter.enuParamType.Numeric, "Particle.[Mean Diameter (um)]"))
                vm.ParameterList.Add(New SearchParameter("Median Diameter (um)", SearchParameter.enuParamType.Numeric, "Particle.[Median Diameter (um)]"))
                vm.ParameterList.Add(New SearchParameter("Particle Analysis Method", SearchParameter.enuParamType.Text, "[Deposition Parameter].[Particle Analysis Method]"))
                vm.ParameterList.Add(New SearchParameter("Generation Method", SearchParameter.enuParamType.Text, "[Test Conditions].GenerationMethod"))
                vm.ParameterList.Add(New SearchParameter("Particle Composition", SearchParameter.enuParamType.Text, "[Test Conditions].[ParticleComposition]"))
                ' The label tells the user to type 1 for true and 0 for false, since this field is
                ' searched as text.
                vm.ParameterList.Add(New SearchParameter("Neutralized Particles? (T=1/F=0)", SearchParameter.enuParamType.Text, "[Test Conditions].[Particles Neutralized]"))
                vm.ParameterList.Add(New SearchParameter("Reference Authors", SearchParameter.enuParamType.Text, "Reference.Authors"))
                ' The publication year is offered as Text here, so it is matched as text and not
                ' compared numerically.
                vm.ParameterList.Add(New SearchParameter("Year of Publication", SearchParameter.enuParamType.Text, "Reference.[Publication Year]"))

            ' In this list "Degree of Reference" is Numeric, while the EPA list offers a field of
            ' the same label as Text.
            Case DBType.CSS
                vm.ParameterList.Add(New SearchParameter("Category", SearchParameter.enuParamType.Text, "Category.Category"))
                vm.ParameterList.Add(New SearchParameter("Combustion Type", SearchParameter.enuParamType.Text, "[Appliance Specs].[Combustion Type]"))
                vm.ParameterList.Add(New SearchParameter("Fuel Type", SearchParameter.enuParamType.Text, "[Appliance Specs].[Fuel Type]"))
                vm.ParameterList.Add(New SearchParameter("Contaminant Name", SearchParameter.enuParamType.Text, "[Contaminant Properties].Name"))
                vm.ParameterList.Add(New SearchParameter("Contaminant Class", SearchParameter.enuParamType.Text, "[Contaminant Properties].Class"))
                vm.ParameterList.Add(New SearchParameter("Molecular Weight", SearchParameter.enuParamType.Numeric, "[Contaminant Properties].[Molecular Weight]"))
                vm.ParameterList.Add(New SearchParameter("Test Facility Type", SearchParameter.enuParamType.Text, "[Facility Specs].Type"))
                vm.ParameterList.Add(New SearchParameter("Facility Altitude", SearchParameter.enuParamType.Text, "[Facility Specs].Altitude"))
                vm.ParameterList.Add(New SearchParameter("Fuel Consumption Rate (kJ/h)", SearchParameter.enuParamType.Numeric, "[Test Conditions].[Fuel Consumption Rate (kJ/h)]"))
                vm.ParameterList.Add(New SearchParameter("Equation Name", SearchParameter.enuParamType.Text, "Equation.Name"))
                vm.ParameterList.Add(New SearchParameter("Reference Authors", SearchParameter.enuParamType.Text, "Reference.Authors"))
                vm.ParameterList.Add(New SearchParameter("Year of Publication", SearchParameter.enuParamType.Text, "Reference.[Publication Year]"))
                vm.ParameterList.Add(New SearchParameter("Degree of Reference", SearchParameter.enuParamType.Numeric, "Reference.[Degree of Reference]"))

            ' The PartCoef column references are used as they stand, including their spelling,
            ' since they must match the columns in the database file.
            Case DBType.PartCoef
                vm.ParameterList.Add(New SearchParameter("Material Type", SearchParameter.enuParamType.Text, "[Material Type].[Material Type]"))
                vm.ParameterList.Add(New SearchParameter("Contaminant Name", SearchParameter.enuParamType.Text, "Chemical.[Chemical Name]"))
                vm.ParameterList.Add(New SearchParameter("Molecular Weight", SearchParameter.enuParamType.Numeric, "Chemical.[Molecular Weight]"))
                vm.ParameterList.Add(New SearchParameter("Vapor Pressure (Pa)", SearchParameter.enuParamType.Numeric, "Chemical.[Vapor Pressure (Pa)]"))
                vm.ParameterList.Add(New SearchParameter("CASN", SearchParameter.enuParamType.Text, "Chemical.CASN"))
                vm.ParameterList.Add(New SearchParameter("Test Facility Type", SearchParameter.enuParamType.Text, "[Test Facility].[Test Facility Type]"))
                vm.ParameterList.Add(New SearchParameter("Temperature (C)", SearchParameter.enuParamType.Numeric, "[Test Conditions].[Temperature ( C)]"))
                vm.ParameterList.Add(New SearchParameter("Relative Humidity (%)", SearchParameter.enuParamType.Numeric, "[Test Conditions].[Relative Humidty (%)]"))
                vm.ParameterList.Add(New SearchParameter("Air Change Rate (1/h)", SearchParameter.enuParamType.Numeric, "[Test Conditions].[Air Change Rates (1/h)]"))
                vm.ParameterList.Add(New SearchParameter("Reference Authors", SearchParameter.enuParamType.Text, "Reference.Authors"))
                vm.ParameterList.Add(New SearchParameter("Year of Publication", SearchParameter.enuParamType.Text, "Reference.[Year of Publication]"))

        End Select
        ' On cancel nothing changes: the previous results and search tree stay as they were.
        If view.ShowDialog Then
            ' Only the entries in RealSearchParamList reach the query; ParameterList only feeds
            ' the dialog.
            For Each myparam As String In vm.RealSearchParamList
                ' The entries are joined exactly as returned. With entries "A" and " AND B", the
                ' clause becomes "WHERE ( A AND B )".
                whereclause &= myparam
            Next
            ' With no entries, the clause ends up as "WHERE (  )" and is still passed to the
            ' search.
            whereclause &= " )"
            ' Each case below then replaces this list with the one returned by its database
            ' search.
            SearchResultRecords.Clear()

            ' The same CurrentDBType chosen before the dialog opened selects the database object,
            ' its search method, and the way the search tree is built.
            Select Case CurrentDBType
                Case DBType.EPA
                    ' The database returns the matching record IDs. FillSearchLists then derives
                    ' the top-level IDs that head the search tree.
                    SearchResultRecords = myIaqDB.SearchIaqDB(whereclause)
                    ' FillSearchLists must run before SearchCategoryList is read below, because
                    ' that list is derived from the record IDs just returned.
                    myIaqDB.FillSearchLists(SearchResultRecords)
                    ' A new collection is assigned, so the SearchList setter raises its notice
                    ' even when the search found nothing.
                    SearchList = New ObservableCollection(Of IDBViewModel)
                    For Each cat As Integer In myIaqDB.SearchCategoryList
                        Dim myCat = myIaqDB.GetCategoryByID(cat)
                        SearchList.Add(New EPACategoryViewModel(myCat.CategoryID, myCat.category, myIaqDB, True))
                    Next
                    ' The count shown is the number of matching records, not the number of
                    ' top-level nodes in the search tree.
                    MessageBox.Show("Search returned " & SearchResultRecords.Count.ToString & " Records.", "Search Successful")

                Case DBType.MIBENIX
                    ' As with EPA, the search returns record IDs, and FillSearchLists derives the
                    ' grouping lists that ChangeMIBENIXSearchView reads.
                    SearchResultRecords = myMibenixDB.SearchMibenixDB(whereclause)
                    myMibenixDB.FillSearchLists(SearchResultRecords)
                    SearchList = New ObservableCollection(Of IDBViewModel)
                    ' This rebuilds the search tree in the current category or division view, from
                    ' the lists just filled.
                    ChangeMIBENIXSearchView()
                    MessageBox.Show("Search returned " & SearchResultRecords.Count.ToString & " Records.", "Search Successful")

                Case DBType.CSS
                    SearchResultRecords = myCombustionDB.SearchCombustionDB(whereclause)
                    ' The category list read below is filled from the search results by this call.
                    myCombustionDB.FillSearchLists(SearchResultRecords)
                    SearchList = New ObservableCollection(Of IDBViewModel)
                    For Each cat As Integer In myCombustionDB.SearchCategoryList
                        Dim myCat = myCombustionDB.GetCategoryByID(cat)
                        SearchList.Add(New CSSCategoryViewModel(myCat.Cat_ID, myCat.Category, myCombustionDB, True))
                    Next
                    MessageBox.Show("Search returned " & SearchResultRecords.Count.ToString & " Records.", "Search Successful")

                Case DBType.PartDep
                    ' The particle deposition search returns record IDs like the others, but its
                    ' top-level search list holds test facility IDs as strings.
                    SearchResultRecords = myPdDB.SearchDPDB(whereclause)
                    myPdDB.FillSearchLists(SearchResultRecords)
                    SearchList = New ObservableCollection(Of IDBViewModel)
                    ' Each facility string serves as both the ID and the label of its node, as in
                    ' the browse tree.
                    For Each row As String In myPdDB.SearchTestFacList
                        SearchList.Add(New PartDepTestFacViewModel(row, row, myPdDB, True))
                    Next
                    MessageBox.Show("Search returned " & SearchResultRecords.Count.ToString & " Records.", "Search Successful")


                Case DBType.PartCoef
                    SearchResultRecords = myPcDB.SearchPCDB(whereclause)
                    ' The lists that ChangePartCoefSearchView reads are filled by this call, which
                    ' must come first.
                    myPcDB.FillSearchLists(SearchResultRecords)
                    SearchList = New ObservableCollection(Of IDBViewModel)
                    ' This rebuilds the search tree in the current material or reference view,
                    ' from the lists just filled.
                    ChangePartCoefSearchView()
                    MessageBox.Show("Search returned " & SearchResultRecords.Count.ToString & " Records.", "Search Successful")

            End Select
            ' The view switches to the search tab only when the search found something.
            If SearchResultRecords.Count > 0 Then
                SelectedTabIndex = 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the details of the selected browse node and sets which create commands apply to it.
    ''' </summary>
    Public Sub ChangeSelectedBrowseNode(ByVal Node As IDBViewModel)
        ' The node is stored even when it is Nothing, and CreateSource later reads whatever was
        ' stored last.
        currentBrowseTreeNode = Node
        ' The detail list and both create flags are reset before the type switch. Grouping nodes,
        ' which Exit Sub, therefore show an empty panel with the create commands disabled.
        BrowseDetailList = New ObservableCollection(Of KeyValuePair(Of String, String))
        CreateBrowseSourceEnabled = False
        CreateBrowseSuperEnabled = False
        ' With no node, the method leaves the empty detail list and both create flags off, as set
        ' just above.
        If Node Is Nothing Then Exit Sub
        ' Select Case on GetType matches only the exact runtime type. A type not listed here,
        ' including a subclass of a listed type, falls through with an empty detail list and both
        ' create commands off.
        Select Case Node.GetType
            Case GetType(EPACategoryViewModel)
                Exit Sub
            ' Five node types turn on single-source creation: EPA contaminant, CSS emission
            ' factor, particle deposition, MIBENIX contaminant and partition coefficient nodes.
            ' Five others can turn on super-source creation: EPA, CSS and MIBENIX tests, particle
            ' deposition test conditions, and PartCoef materials.
            Case GetType(EPAContamViewModel)
                ' The exact type match above makes this cast valid. The ID read from the node
                ' selects the record whose label and value rows are shown.
                Dim mynode As EPAContamViewModel = CType(Node, EPAContamViewModel)
                ' The database object returns a ready collection of label and value rows, and
                ' assigning it through the property raises the panel's change notice.
                BrowseDetailList = myIaqDB.ContamObject(mynode.ContamID)
                CreateBrowseSourceEnabled = True
            Case GetType(EPAMaterialViewModel)
                Dim mynode As EPAMaterialViewModel = CType(Node, EPAMaterialViewModel)
                BrowseDetailList = myIaqDB.MaterialObject(mynode.MaterialID)
            Case GetType(EPATestViewModel)
                Dim mynode As EPATestViewModel = CType(Node, EPATestViewModel)
                BrowseDetailList = myIaqDB.TestObject(mynode.TestID)
                ' Super-source creation is offered only for a test node with at least two
                ' children.
                If mynode.Children.Count > 1 Then
                    CreateBrowseSuperEnabled = True
                End If
            Case GetType(EPATypeViewModel)
                Exit Sub
            Case GetType(CSSCategoryViewModel)
                Exit Sub
            Case GetType(CSSEmFactorViewModel)
                Dim mynode As CSSEmFactorViewModel = CType(Node, CSSEmFactorViewModel)
                BrowseDetailList = myCombustionDB.EFactorObject(mynode.EmFactorID)
                CreateBrowseSourceEnabled = True
            ' Appliance nodes show their specification rows but offer no create command.
            Case GetType(CSSApplianceViewModel)
                Dim mynode As CSSApplianceViewModel = CType(Node, CSSApplianceViewModel)
                BrowseDetailList = myCombustionDB.SpecsObject(mynode.ApplianceID)
            Case GetType(CSSTestViewModel)
                Dim mynode As CSSTestViewModel = CType(Node, CSSTestViewModel)
                BrowseDetailList = myCombustionDB.TestObject(mynode.TestID)
                If mynode.Children.Count > 1 Then
                    CreateBrowseSuperEnabled = True
                End If
            Case GetType(CSSTypeViewModel)
                Exit Sub
            Case GetType(PartDepDeposViewModel)
                Dim mynode As PartDepDeposViewModel = CType(Node, PartDepDeposViewModel)
                BrowseDetailList = myPdDB.PartDepObject(mynode.PartDepID)
                CreateBrowseSourceEnabled = True
            Case GetType(PartDepTestCondViewModel)
                Dim mynode As PartDepTestCondViewModel = CType(Node, PartDepTestCondViewModel)
                BrowseDetailList = myPdDB.TestCondObject(mynode.TestcondID)
                If mynode.Children.Count > 1 Then
                    CreateBrowseSuperEnabled = True
                End If
            ' Test facility nodes show their rows only. Creation starts lower in this tree, at
            ' test conditions and deposition records.
            Case GetType(PartDepTestFacViewModel)
                Dim mynode As PartDepTestFacViewModel = CType(Node, PartDepTestFacViewModel)
                BrowseDetailList = myPdDB.TestFacilityObject(mynode.TestFacID)
            Case GetType(MIBENIXCategoryViewModel)
                Exit Sub
            Case GetType(MIBENIXDivisionViewModel)
                Exit Sub
            Case GetType(MIBENIXContamViewModel)
                Dim mynode As MIBENIXContamViewModel = CType(Node, MIBENIXContamViewModel)
                BrowseDetailList = myMibenixDB.ContamObject(mynode.ContamID)
                CreateBrowseSourceEnabled = True
            Case GetType(MIBENIXMaterialViewModel)
                Dim mynode As MIBENIXMaterialViewModel = CType(Node, MIBENIXMaterialViewModel)
                BrowseDetailList = myMibenixDB.MaterialObject(mynode.MaterialID)
            Case GetType(MIBENIXTestViewModel)
                Dim mynode As MIBENIXTestViewModel = CType(Node, MIBENIXTestViewModel)
                BrowseDetailList = myMibenixDB.TestObject(mynode.TestID)
                If mynode.Children.Count > 1 Then
                    CreateBrowseSuperEnabled = True
                End If
            Case GetType(MIBENIXSubCatViewModel)
                Exit Sub
            Case GetType(MIBENIXSubDivViewModel)
                Exit Sub
            ' Material type nodes only group the materials under them, so they show nothing.
            Case GetType(PartCoefMaterialTypeViewModel)
                Exit Sub
            Case GetType(PartCoefMaterialViewModel)
                Dim mynode As PartCoefMaterialViewModel = CType(Node, PartCoefMaterialViewModel)
                BrowseDetailList = myPcDB.MaterialObject(mynode.MaterialID)
                If mynode.Children.Count > 1 Then
                    CreateBrowseSuperEnabled = True
                End If
            Case GetType(PartCoefPartCoefViewModel)
                Dim mynode As PartCoefPartCoefViewModel = CType(Node, PartCoefPartCoefViewModel)
                ' The detail layout depends on the current view: PartCoef2Object under the
                ' material view, PartCoef1Object under the reference view.
                If PartCoefView = PartCoefDB.enuView.Material Then
                    BrowseDetailList = myPcDB.PartCoef2Object(mynode.PartCoefID)
                Else
                    BrowseDetailList = myPcDB.PartCoef1Object(mynode.PartCoefID)
                End If
                CreateBrowseSourceEnabled = True
            ' Reference nodes show the reference's rows and offer no create command.
            Case GetType(PartCoefReferenceViewModel)
                Dim mynode As PartCoefReferenceViewModel = CType(Node, PartCoefReferenceViewModel)
                BrowseDetailList = myPcDB.ReferenceObject(mynode.ReferenceID)
            ' Test condition and test facility nodes in the PartCoef tree show details only.
            Case GetType(PartCoefTestCondViewModel)
                Dim mynode As PartCoefTestCondViewModel = CType(Node, PartCoefTestCondViewModel)
                BrowseDetailList = myPcDB.TestCondObject(mynode.TestCondID)
            Case GetType(PartCoefTestFacilityViewModel)
                Dim mynode As PartCoefTestFacilityViewModel = CType(Node, PartCoefTestFacilityViewModel)
                BrowseDetailList = myPcDB.TestFacilityObject(mynode.TestFacilityID)

        End Select
    End Sub

    ''' <summary>
    ''' This mirrors ChangeSelectedBrowseNode for the search tree. A change to how one node type is
    ''' handled must be made in both methods.
    ''' </summary>
    Public Sub ChangeSelectedSearchNode(ByVal Node As IDBViewModel)

        ' The search node is stored separately from the browse node, so CreateSource can act on
        ' either tree's selection.
        currentSearchTreeNode = Node
        SearchDetailList = New ObservableCollection(Of KeyValuePair(Of String, String))
        CreateSearchSourceEnabled = False
        CreateSearchSuperEnabled = False
        ' As in the browse method, a Nothing node leaves the search panel empty and both search
        ' create flags off.
        If Node Is Nothing Then Exit Sub

        ' The cases and their create rules are the same as in ChangeSelectedBrowseNode, but the
        ' results go to SearchDetailList and the CreateSearch flags.
        Select Case Node.GetType
            Case GetType(EPACategoryViewModel)
                Exit Sub
            Case GetType(EPAContamViewModel)
                Dim mynode As EPAContamViewModel = CType(Node, EPAContamViewModel)
                SearchDetailList = myIaqDB.ContamObject(mynode.ContamID)
                CreateSearchSourceEnabled = True
            Case GetType(EPAMaterialViewModel)
                Dim mynode As EPAMaterialViewModel = CType(Node, EPAMaterialViewModel)
                SearchDetailList = myIaqDB.MaterialObject(mynode.MaterialID)
            Case GetType(EPATestViewModel)
                Dim mynode As EPATestViewModel = CType(Node, EPATestViewModel)
                SearchDetailList = myIaqDB.TestObject(mynode.TestID)
                ' A search-tree test node gets super-source creation under the same rule as in the
                ' browse tree: more than one child.
                If mynode.Children.Count > 1 Then
                    CreateSearchSuperEnabled = True
                End If
            Case GetType(EPATypeViewModel)
                Exit Sub
            Case GetType(CSSCategoryViewModel)
                Exit Sub
            Case GetType(CSSEmFactorViewModel)
                Dim mynode As CSSEmFactorViewModel = CType(Node, CSSEmFactorViewModel)
                SearchDetailList = myCombustionDB.EFactorObject(mynode.EmFactorID)
                CreateSearchSourceEnabled = True
            Case GetType(CSSApplianceViewModel)
                Dim mynode As CSSApplianceViewModel = CType(Node, CSSApplianceViewModel)
                SearchDetailList = myCombustionDB.SpecsObject(mynode.ApplianceID)
            Case GetType(CSSTestViewModel)
                Dim mynode As CSSTestViewModel = CType(Node, CSSTestViewModel)
                SearchDetailList = myCombustionDB.TestObject(mynode.TestID)
                If mynode.Children.Count > 1 Then
                    CreateSearchSuperEnabled = True
                End If
            Case GetType(CSSTypeViewModel)
                Exit Sub
            Case GetType(PartDepDeposViewModel)
                Dim mynode As PartDepDeposViewModel = CType(Node, PartDepDeposViewModel)
                SearchDetailList = myPdDB.PartDepObject(mynode.PartDepID)
                CreateSearchSourceEnabled = True
            Case GetType(PartDepTestCondViewModel)
                Dim mynode As PartDepTestCondViewModel = CType(Node, PartDepTestCondViewModel)
                SearchDetailList = myPdDB.TestCondObject(mynode.TestcondID)
                If mynode.Children.Count > 1 Then
                    CreateSearchSuperEnabled = True
                End If
            Case GetType(PartDepTestFacViewModel)
                Dim mynode As PartDepTestFacViewModel = CType(Node, PartDepTestFacViewModel)
                SearchDetailList = myPdDB.TestFacilityObject(mynode.TestFacID)
            Case GetType(MIBENIXCategoryViewModel)
                Exit Sub
            Case GetType(MIBENIXDivisionViewModel)
                Exit Sub
            Case GetType(MIBENIXContamViewModel)
                Dim mynode As MIBENIXContamViewModel = CType(Node, MIBENIXContamViewModel)
                SearchDetailList = myMibenixDB.ContamObject(mynode.ContamID)
                CreateSearchSourceEnabled = True
            Case GetType(MIBENIXMaterialViewModel)
                Dim mynode As MIBENIXMaterialViewModel = CType(Node, MIBENIXMaterialViewModel)
                SearchDetailList = myMibenixDB.MaterialObject(mynode.MaterialID)
            Case GetType(MIBENIXTestViewModel)
                Dim mynode As MIBENIXTestViewModel = CType(Node, MIBENIXTestViewModel)
                SearchDetailList = myMibenixDB.TestObject(mynode.TestID)
                If mynode.Children.Count > 1 Then
                    CreateSearchSuperEnabled = True
                End If
            Case GetType(MIBENIXSubCatViewModel)
                Exit Sub
            Case GetType(MIBENIXSubDivViewModel)
                Exit Sub
            Case GetType(PartCoefMaterialTypeViewModel)
                Exit Sub
            Case GetType(PartCoefMaterialViewModel)
                Dim mynode As PartCoefMaterialViewModel = CType(Node, PartCoefMaterialViewModel)
                SearchDetailList = myPcDB.MaterialObject(mynode.MaterialID)
                If mynode.Children.Count > 1 Then
                    CreateSearchSuperEnabled = True
                End If
            Case GetType(PartCoefPartCoefViewModel)
                Dim mynode As PartCoefPartCoefViewModel = CType(Node, PartCoefPartCoefViewModel)
                ' The detail layout follows the current PartCoefView, as in the browse method, so
                ' both trees show the same layout for the same view.
                If PartCoefView = PartCoefDB.enuView.Material Then
                    SearchDetailList = myPcDB.PartCoef2Object(mynode.PartCoefID)
                Else
                    SearchDetailList = myPcDB.PartCoef1Object(mynode.PartCoefID)
                End If
                CreateSearchSourceEnabled = True
            Case GetType(PartCoefReferenceViewModel)
                Dim mynode As PartCoefReferenceViewModel = CType(Node, PartCoefReferenceViewModel)
                SearchDetailList = myPcDB.ReferenceObject(mynode.ReferenceID)
            Case GetType(PartCoefTestCondViewModel)
                Dim mynode As PartCoefTestCondViewModel = CType(Node, PartCoefTestCondViewModel)
                SearchDetailList = myPcDB.TestCondObject(mynode.TestCondID)
            Case GetType(PartCoefTestFacilityViewModel)
                Dim mynode As PartCoefTestFacilityViewModel = CType(Node, PartCoefTestFacilityViewModel)
                SearchDetailList = myPcDB.TestFacilityObject(mynode.TestFacilityID)
        End Select
    End Sub

    ''' <summary>
    ''' File layout: a header line, then the EPA, MIBENIX, CSS, PartCoef and PartDep paths one per line,
    ''' then a line holding a single space. ReadConfigFile reads the paths in this same order, so
    ''' the two methods must change together.
    ''' </summary>
    Private Sub WriteConfigFile()
        ' Any failure while creating the folders or writing the file is reported in a message box
        ' and is not raised further.
        Try
            ' The file is always written to the per-user application data folder, and both folder
            ' levels are created if missing.
            Dim configpath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData)
            ' These folder names are literal and must match the ones ReadConfigFile builds, or the
            ' paths saved here would not be found at the next start.
            configpath &= Path.DirectorySeparatorChar & "PELSALIO" & Path.DirectorySeparatorChar
            If Not Directory.Exists(configpath) Then
                Directory.CreateDirectory(configpath)
            End If
            configpath &= "CONTAMLink" & Path.DirectorySeparatorChar
            If Not Directory.Exists(configpath) Then
                Directory.CreateDirectory(configpath)
            End If
            ' The config file name is the same one ReadConfigFile looks for in this folder.
            Dim configfilename As String = configpath & configfile
            ' StreamWriter with only a path replaces any existing file, so each save holds just
            ' the current paths.
            Using writer As New StreamWriter(configfilename)
                ' The header line is written as it stands. The reader discards the values it reads
                ' before the paths.
                writer.WriteLine("CONATMLink Configfile 1.0")
                ' A path that was never set is Nothing, and WriteLine writes an empty line for it.
                writer.WriteLine(EpaDBPath)
                writer.WriteLine(MibenixDBPath)
                writer.WriteLine(CssDBPath)
                writer.WriteLine(PartCoefDBPath)
                writer.WriteLine(PartDepDBPath)
                writer.WriteLine(" ")
            End Using

        Catch
            ' Err.Description gives the message of the exception caught here.
            MessageBox.Show("Error Writing Configuration File." & vbNewLine & Err.Description, "Output Error", MessageBoxButton.OK, MessageBoxImage.Error)
        End Try
    End Sub

    Private Sub ReadConfigFile()
        Try
            ' This is the same per-user folder that WriteConfigFile writes to.
            Dim configpath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData)

            ' The full path is built in one expression here, without creating folders, because
            ' reading does not need them to exist.
            Dim configFilename As String = configpath & Path.DirectorySeparatorChar & "PELSALIO" & Path.DirectorySeparatorChar & "CONTAMLink" & Path.DirectorySeparatorChar & configfile
            ' The local copy sits beside the running assembly, found through GetPath with a
            ' literal backslash separator.
            Dim LocalConfigPath As String = GetPath() & "\" & configfile

            ' A config file beside the executable seeds the per-user one the first time the
            ' program runs. Once the per-user file exists, the local one is ignored. The copy runs
            ' only when the target is absent, so it never has to overwrite.
            If Not File.Exists(configFilename) And File.Exists(LocalConfigPath) Then
                ' The folder steps repeat those of WriteConfigFile so that File.Copy has an
                ' existing target folder.
                Dim confpath2 As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData)
                confpath2 &= Path.DirectorySeparatorChar & "PELSALIO" & Path.DirectorySeparatorChar
                If Not Directory.Exists(confpath2) Then
                    Directory.CreateDirectory(confpath2)
                End If
                confpath2 &= "CONTAMLink" & Path.DirectorySeparatorChar
                If Not Directory.Exists(confpath2) Then
                    Directory.CreateDirectory(confpath2)
                End If
                File.Copy(LocalConfigPath, configFilename)
            End If

            ' If neither the per-user file nor a local copy exists, no message is shown and all
            ' five paths stay Nothing.
            If File.Exists(configFilename) Then
                Using myReader As New StreamReader(configFilename)
                    ' The clsBribemexReader from ContamBase reads through myReader, which the
                    ' Using block disposes when reading ends or fails.
                    Dim myBribemexReader As New ContamBase.clsBribemexReader(myReader, False)
                    ' Two leading reads come before the paths, and their values are discarded.
                    myBribemexReader.ReadString()
                    myBribemexReader.ReadString(ContamBase.clsBribemexReader.ReadTypes.NonBlank)
                    ' The path order must match the order written by WriteConfigFile.
                    EpaDBPath = myBribemexReader.ReadString(ContamBase.clsBribemexReader.ReadTypes.NonBlank)
                    MibenixDBPath = myBribemexReader.ReadString(ContamBase.clsBribemexReader.ReadTypes.NonBlank)
                    CssDBPath = myBribemexReader.ReadString(ContamBase.clsBribemexReader.ReadTypes.NonBlank)
                    PartCoefDBPath = myBribemexReader.ReadString(ContamBase.clsBribemexReader.ReadTypes.NonBlank)
                    PartDepDBPath = myBribemexReader.ReadString(ContamBase.clsBribemexReader.ReadTypes.NonBlank)
                End Using
            End If
        Catch
            ' Any failure lands here. Paths read before it keep their values, and the rest stay
            ' Nothing, so the database picker shows them blank.
            MessageBox.Show("Error Reading Configuration File." & vbNewLine & Err.Description, "Input Error", MessageBoxButton.OK, MessageBoxImage.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the folder of the running assembly by cutting at the last backslash. For example,
    ''' "C:\A\B\app.exe" gives "C:\A\B". Only backslashes count, and with none the result is an
    ''' empty string.
    ''' </summary>
    Public Function GetPath() As String
        ' Location is the full file path of the running assembly, including its file name.
        Dim Classname As String = System.Reflection.Assembly.GetExecutingAssembly.Location
        Dim nextslash As Integer
        Dim last As Integer
        ' Because nextslash starts at 0, the first search starts at index 1. For "C:\A\app.exe"
        ' the hits are at 2 and then 4, the next search returns -1, and Substring(0, 4) gives
        ' "C:\A".
        Do Until nextslash = -1
            ' The search starts one past the previous hit, so each pass finds the next backslash
            ' until IndexOf returns -1.
            nextslash = Classname.IndexOf("\", nextslash + 1)
            If nextslash <> -1 Then
                last = nextslash
            End If
        Loop
        ' Last holds the index of the final backslash found, so the result stops just before it.
        Return Classname.Substring(0, last)
    End Function

    ''' <summary>
    ''' Saves the database paths chosen during the session, so the next start offers them again.
    ''' </summary>
    Public Sub EndProgram()
        ' Only the database paths are saved here. The open library is not saved by this call.
        WriteConfigFile()
    End Sub
#End Region

#Region "Build Source Functions"

    ''' <summary>
    ''' Expects a node to be selected in the chosen tree. The create flags are set true only while
    ''' such a node is selected.
    ''' </summary>
    Public Sub CreateSource(ByVal tree As TreeToUse, ByVal SuperSource As Boolean)
        Dim selectednode As IDBViewModel
        ' Any value other than browse reads the search tree's node.
        If tree = TreeToUse.browse Then
            selectednode = currentBrowseTreeNode
        Else
            selectednode = currentSearchTreeNode
        End If

        ' The wizard gets the database type, the super-source choice and the node's ID. On success
        ' the view switches to tab index 2.
        If myWizard.RunWizard(CurrentDBType, SuperSource, selectednode.ID) Then
            SelectedTabIndex = 2
        End If
    End Sub

#End Region

#Region "Species Functions"

    Public Sub EditSpecies()
        ' The editor view is fetched before the copy is checked, so it is created even when the
        ' species turns out to be missing.
        Dim EditSpeciesView As IViewVB = ViewService.GetView("EditSpecies")
        ' The original object is kept in specelm. It is the reference that sources are compared
        ' against and that goes back on cancel.
        Dim specelm = SelectedSpecies
        ' The editor works on this copy, so the original keeps its values if the dialog is
        ' cancelled. CType of Nothing gives Nothing, which the check below catches.
        Dim copyspec = CType(specelm.Copy, Species)
        If copyspec IsNot Nothing Then
            ' The species is removed under the copy's name key before editing, so the list handed
            ' to the editor holds only the other species. Both dialog outcomes below add one
            ' species back.
            ContamLibrary.SpeciesList.Remove(copyspec.NameElement)
            ' Each remaining species is passed as an IBaseElement, the element type that the
            ' editor's list takes.
            Dim elementList As New ObservableCollection(Of IBaseElement)
            For Each item As ISpecies In ContamLibrary.SpeciesList
                elementList.Add(CType(item, IBaseElement))
            Next
            ' The view model gets the copy and the list of the other species.
            Dim vm As New SpeciesModelView(copyspec, elementList)
            EditSpeciesView.DataContext = vm
            EditSpeciesView.Owner = MainWindowView
            If EditSpeciesView.ShowDialog Then
                ' On OK the edited copy takes the original's place, under its possibly changed
                ' name, in the library and in every source of the species.
                ContamLibrary.SpeciesList.Add(copyspec.NameElement, copyspec)
                ' OfType keeps only Simple_Source elements, so super sources are skipped. The Is
                ' test matches by reference, so only sources holding the original object are
                ' switched to the copy.
                For Each src As Simple_Source In ContamLibrary.SourceElementList.OfType(Of Simple_Source)()
                    If src.Species Is specelm Then src.Species = copyspec
                Next
            Else
                ' On cancel the untouched original goes back into the library under its own name.
                ContamLibrary.SpeciesList.Add(specelm.NameElement, specelm)
            End If
        Else
            ' This message appears when the copy is Nothing. The library is not changed in that
            ' case.
            MessageBox.Show("The selected species was not found.", "Species not found.", MessageBoxButton.OK, MessageBoxImage.Error)
        End If
    End Sub
    Public Sub NewSpecies()
        ' The list of existing species is passed to the editor as IBaseElement items, as in
        ' EditSpecies.
        Dim Elementlist As New ObservableCollection(Of IBaseElement)
        For Each item As ISpecies In ContamLibrary.SpeciesList
            Elementlist.Add(CType(item, IBaseElement))
        Next
        ' The species is made with its default values and enters the library only if the dialog
        ' returns OK.
        Dim newspec As New ContamBase.nsElements.Species
        Dim vm As New SpeciesModelView(CType(newspec, ISpecies), Elementlist)
        Dim EditSpeciesView As IViewVB = ViewService.GetView("EditSpecies")
        EditSpeciesView.Owner = MainWindowView
        EditSpeciesView.DataContext = vm
        ' The key used is the NameElement read after the dialog closes, so the name entered by the
        ' user becomes the key.
        If EditSpeciesView.ShowDialog Then
            ' The new species enters the library only on OK.
            ContamLibrary.SpeciesList.Add(newspec.NameElement, newspec)
        End If
    End Sub

    ''' <summary>
    ''' This command is enabled only when the selected species is not used in the library (see
    ''' SelectedSpecies).
    ''' </summary>
    Public Sub DeleteSpecies()
        ' The species is removed under its NameElement key. SelectedSpecies keeps pointing at the
        ' removed object until the view selects another one.
        ContamLibrary.SpeciesList.Remove(SelectedSpecies.NameElement)
    End Sub

#End Region

#Region "Library Functions"

    Public Sub OpenLibrary(ByVal Filename As String)
        ' library_read returns 1 on failure. In that case the current path is kept, because
        ' LibraryFilepath is set only after a successful read.
        If ContamLibrary.library_read(Filename) = 1 Then
            MessageBox.Show("Error reading the library.", "Library Read Failed.", MessageBoxButton.OK, MessageBoxImage.Error)
        Else
            ' ContamLibrary is still the same object after library_read, and its description
            ' binding is refreshed by raising the change notice.
            OnPropertyChanged("LibraryDescription")
            ' Setting the path also updates LibraryFilename through the property setter.
            LibraryFilepath = Filename
        End If
    End Sub

    Public Sub NewLibrary()
        ' Replaces the shared library. The list and description properties read through it, so
        ' their change notices are raised to rebind the view.
        ContamLibrary = New ContamBase.clsContamLibrary(ContamBase.clsContamLibrary.lib_type.SourceSink)
        OnPropertyChanged("SpeciesList")
        OnPropertyChanged("SourceList")
        OnPropertyChanged("LibraryDescription")
        ' The empty path clears the file name display as well, through the LibraryFilepath setter.
        LibraryFilepath = ""
    End Sub

    Public Sub SaveLibraryAs(ByVal Filename As String)
        ' The library is written first, and the new path is recorded after that, so SaveLibrary
        ' then writes to this file.
        ContamLibrary.library_save(Filename)
        ' LibraryFilename follows this path, so the shown name changes to the file just saved.
        LibraryFilepath = Filename
    End Sub


    Public Sub SaveLibrary()
        ' Writes to LibraryFilepath, which OpenLibrary and SaveLibraryAs set and NewLibrary sets to
        ' empty.
        ContamLibrary.library_save(LibraryFilepath)
    End Sub
#End Region

#Region "Source Functions"

    ''' <summary>
    ''' Returns the new source, or Nothing when none was made.
    ''' </summary>
    Public Function NewSource() As ITyped_Source
        ' src stays Nothing unless a source type is picked. EditSourceView is filled by the branch
        ' chosen below.
        Dim src As ITyped_Source = Nothing
        Dim EditSourceView As IViewVB = Nothing

        ' The names of the existing sources are passed to every editor as IBaseElement items.
        Dim EleList As New ObservableCollection(Of IBaseElement)
        For Each item As ITyped_Source In ContamLibrary.SourceElementList
            EleList.Add(CType(item, IBaseElement))
        Next

        ' Every source except a super source is built with a default species, so at least one
        ' species must exist. The species numbered 1 is used.
        If ContamLibrary.SpeciesList.Count = 0 Then
            MessageBox.Show("You must have a species defined in the library first.", "No species defined", MessageBoxButton.OK, MessageBoxImage.Warning)
            Return Nothing
        End If
        ' A fresh picker view model is made per call, so the choice made last time is not carried
        ' over.
        Dim vm As New SourcePickViewModel
        Dim SourceTypeView As IViewVB = ViewService.GetView("PickSourceModel")
        SourceTypeView.DataContext = vm
        SourceTypeView.Owner = MainWindowView
        ' Preselects the constant source type in the picker.
        vm.Constant = True

        If SourceTypeView.ShowDialog Then
            ' GetByNumber(1) picks the species numbered 1, which exists whenever the count check
            ' above has passed. It is cast to Species and then given as ISpecies to every typed
            ' source constructor below.
            Dim defSpeciesEleList As Species = CType(ContamLibrary.SpeciesList.GetByNumber(1), Species)
            ' The picker flags are tested in this fixed order, and only the first true flag builds
            ' a source.
            If vm.BLD Then
                src = New Boundary_Layer_Source(CType(defSpeciesEleList, ISpecies))
                ' Each editor view model gets the new source, the list of existing sources, and
                ' every species in the library to choose from.
                Dim mybldvm As New BLDSourceViewModel(CType(src, Boundary_Layer_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditBLD")
                EditSourceView.DataContext = mybldvm
            ElseIf vm.Burst Then
                src = New Burst_Source(CType(defSpeciesEleList, ISpecies))
                Dim myburstvm As New BurstSourceViewModel(CType(src, Burst_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditBRS")
                EditSourceView.DataContext = myburstvm

            ElseIf vm.Constant Then
                src = New Constant_Source(CType(defSpeciesEleList, ISpecies))
                Dim myconstvm As New ConstantSourceViewModel(CType(src, Constant_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditCSS")
                EditSourceView.DataContext = myconstvm

            ElseIf vm.Cutoff Then
                src = New Cutoff_Source(CType(defSpeciesEleList, ISpecies))
                Dim mycutoffvm As New CutoffConcentrationSourceViewModel(CType(src, Cutoff_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditCUT")
                EditSourceView.DataContext = mycutoffvm

            ElseIf vm.Decay Then
                src = New Decaying_Source(CType(defSpeciesEleList, ISpecies))
                Dim mydecayvm As New DecayingSourceViewModel(CType(src, Decaying_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditEDS")
                EditSourceView.DataContext = mydecayvm

            ElseIf vm.Pressure Then
                src = New Pressure_Source(CType(defSpeciesEleList, ISpecies))
                Dim mypressurevm As New PressureDrivenSourceViewModel(CType(src, Pressure_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditPRS")
                EditSourceView.DataContext = mypressurevm

            ElseIf vm.DepVel Then
                src = New Deposition_Velocity_Source(CType(defSpeciesEleList, ISpecies))
                Dim mydevelvm As New DepositionVelocitySourceViewModel(CType(src, Deposition_Velocity_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditDVS")
                EditSourceView.DataContext = mydevelvm

            ElseIf vm.DepRate Then
                src = New Deposition_Rate_Source(CType(defSpeciesEleList, ISpecies))
                Dim mydeprvm As New DepositionRateSourceViewModel(CType(src, Deposition_Rate_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditDRS")
                EditSourceView.DataContext = mydeprvm

            ElseIf vm.PowerLaw Then
                src = New PowerLaw_Source(CType(defSpeciesEleList, ISpecies))
                Dim mypowerlawvm As New PowerLawSourceViewModel(CType(src, PowerLaw_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditPLM")
                EditSourceView.DataContext = mypowerlawvm

            ElseIf vm.Peak Then
                src = New Peak_Source(CType(defSpeciesEleList, ISpecies))
                Dim mypeakvm As New PeakSourceViewModel(CType(src, Peak_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditPKM")
                EditSourceView.DataContext = mypeakvm

            ElseIf vm.Super Then
                ' A super source is built without a species, because it holds sub-sources instead.
                src = New Super_Source
                ' Other super sources are left out of the sub-source choices, so a super source
                ' never contains another super source.
                Dim superelelist As New ObservableCollection(Of ITyped_Source)
                For Each ele As ITyped_Source In ContamLibrary.SourceElementList
                    If ele.Source_Type <> enumSourceType.Super_Source Then
                        superelelist.Add(ele)
                    End If
                Next
                ' The super source view model gets both the full element list and the list of
                ' non-super sources it may choose from.
                Dim mysuperelme As New SuperSourceViewModel(CType(src, Super_Source), EleList, superelelist)
                EditSourceView = ViewService.GetView("EditSUP")
                EditSourceView.DataContext = mysuperelme

            ElseIf vm.DepResusp Then
                src = New Deposition_Velocity_Resuspension_Source(CType(defSpeciesEleList, ISpecies))
                Dim mydrsvl As New DepositionResuspensionSourceViewModel(CType(src, Deposition_Velocity_Resuspension_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditDVR")
                EditSourceView.DataContext = mydrsvl
            End If
            ' Each branch above assigns EditSourceView, and the owner is set once here for
            ' whichever one was chosen.
            EditSourceView.Owner = MainWindowView
            If EditSourceView.ShowDialog Then
                ' The new source is added only on OK; a cancelled one is discarded.
                ContamLibrary.SourceElementList.Add(src.NameElement, src)
                ' The caller receives the same object that was just added to the library.
                Return src
            End If
        End If
        ' This is reached when either the type picker or the editor is cancelled.
        Return Nothing
    End Function

    Public Sub DeleteSource()
        ' This command is enabled only when no super source uses the selected source (see
        ' SelectedSource).
        ContamLibrary.SourceElementList.Remove(SelectedSource.NameElement)
    End Sub

    ''' <summary>
    ''' Edits the given source, or the selected one when none is given.
    ''' </summary>
    Public Sub EditSource(Optional ByVal Source As ITyped_Source = Nothing)

        ' EditSourceView is filled by the case matching the source type, and mysource by the copy
        ' made in that case.
        Dim EditSourceView As IViewVB = Nothing

        ' If takes Source when it is not Nothing and falls back to SelectedSource otherwise, which
        ' lets the super source dialog edit a source that is not selected.
        Dim myDead As ITyped_Source = If(Source, SelectedSource)
        Dim mysource As ITyped_Source = Nothing
        ' The source is taken out of the library before the editor opens, so the element list
        ' built next holds only the other sources. The Add at the end of this method puts it back.
        ContamLibrary.SourceElementList.Remove(myDead.NameElement)

        ' The editor's element list is built after the removal, so it holds only the other
        ' sources.
        Dim EleList As New ObservableCollection(Of IBaseElement)
        For Each item As ITyped_Source In ContamLibrary.SourceElementList
            EleList.Add(CType(item, IBaseElement))
        Next

        ' Each case casts the original to its concrete type, edits a typed copy, and uses the
        ' editor view registered for that type.
        Select Case myDead.Source_Type
            Case enumSourceType.BoundaryLayer
                Dim myBld As Boundary_Layer_Source = CType(myDead, Boundary_Layer_Source)
                ' The editor is bound to this copy, so the original is changed only by the CopyTo
                ' call after OK.
                mysource = myBld.Copy
                Dim mybldvm As New BLDSourceViewModel(CType(mysource, Boundary_Layer_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditBLD")
                EditSourceView.DataContext = mybldvm
            Case enumSourceType.Burst
                Dim myburst As Burst_Source = CType(myDead, Burst_Source)
                mysource = myburst.Copy
                Dim myburstvm As New BurstSourceViewModel(CType(mysource, Burst_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditBRS")
                EditSourceView.DataContext = myburstvm

            Case enumSourceType.Constant
                Dim myconst As Constant_Source = CType(myDead, Constant_Source)
                mysource = myconst.Copy
                Dim myconstvm As New ConstantSourceViewModel(CType(mysource, Constant_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditCSS")
                EditSourceView.DataContext = myconstvm

            Case enumSourceType.Cutoff
                Dim mycutoffs As Cutoff_Source = CType(myDead, Cutoff_Source)
                mysource = mycutoffs.Copy
                Dim mycutoffvm As New CutoffConcentrationSourceViewModel(CType(mysource, Cutoff_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditCUT")
                EditSourceView.DataContext = mycutoffvm

            Case enumSourceType.DecayingEmissions
                Dim mydecays As Decaying_Source = CType(myDead, Decaying_Source)
                mysource = mydecays.Copy
                Dim mydecayvm As New DecayingSourceViewModel(CType(mysource, Decaying_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditEDS")
                EditSourceView.DataContext = mydecayvm

            Case enumSourceType.DepositionRate
                Dim mydeps As Deposition_Rate_Source = CType(myDead, Deposition_Rate_Source)
                mysource = mydeps.Copy
                Dim mydeprvm As New DepositionRateSourceViewModel(CType(mysource, Deposition_Rate_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditDRS")
                EditSourceView.DataContext = mydeprvm

            Case enumSourceType.DepositionVelocity
                Dim mydeps As Deposition_Velocity_Source = CType(myDead, Deposition_Velocity_Source)
                mysource = mydeps.Copy
                Dim mydevelvm As New DepositionVelocitySourceViewModel(CType(mysource, Deposition_Velocity_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditDVS")
                EditSourceView.DataContext = mydevelvm

            Case enumSourceType.DepositionVelocityResuspension
                Dim mydepsrs As Deposition_Velocity_Resuspension_Source = CType(myDead, Deposition_Velocity_Resuspension_Source)
                mysource = mydepsrs.Copy
                Dim mydrsvl As New DepositionResuspensionSourceViewModel(CType(mysource, Deposition_Velocity_Resuspension_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditDVR")
                EditSourceView.DataContext = mydrsvl

            ' The NrccPeak and NrccPowerLaw types map to Peak_Source and PowerLaw_Source and to
            ' the EditPKM and EditPLM views.
            Case enumSourceType.NrccPeak
                Dim mydepeak As Peak_Source = CType(myDead, Peak_Source)
                mysource = mydepeak.Copy
                Dim mypeakvm As New PeakSourceViewModel(CType(mysource, Peak_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditPKM")
                EditSourceView.DataContext = mypeakvm

            Case enumSourceType.NrccPowerLaw
                Dim mypowerl As PowerLaw_Source = CType(myDead, PowerLaw_Source)
                mysource = mypowerl.Copy
                Dim mypowerlawvm As New PowerLawSourceViewModel(CType(mysource, PowerLaw_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditPLM")
                EditSourceView.DataContext = mypowerlawvm

            Case enumSourceType.PressureDriven
                Dim mypress As Pressure_Source = CType(myDead, Pressure_Source)
                mysource = mypress.Copy
                Dim mypressurevm As New PressureDrivenSourceViewModel(CType(mysource, Pressure_Source), EleList, ContamLibrary.SpeciesList.Values)
                EditSourceView = ViewService.GetView("EditPRS")
                EditSourceView.DataContext = mypressurevm

            Case enumSourceType.Super_Source
                Dim mysuper As Super_Source = CType(myDead, Super_Source)
                ' The super source is copied like the others, and its sub-source choices are built
                ' from the library without it.
                mysource = mysuper.Copy
                ' As in NewSource, super sources are excluded from the sub-source choices. The
                ' source being edited is also absent, since it was removed above.
                Dim superelelist As New ObservableCollection(Of ITyped_Source)
                For Each ele As ITyped_Source In ContamLibrary.SourceElementList
                    If ele.Source_Type <> enumSourceType.Super_Source Then
                        superelelist.Add(ele)
                    End If
                Next
                Dim mysuperelme As New SuperSourceViewModel(CType(mysource, Super_Source), EleList, superelelist)
                EditSourceView = ViewService.GetView("EditSUP")
                EditSourceView.DataContext = mysuperelme

        End Select

        ' Each case assigns EditSourceView, and the owner is set once for all of them.
        EditSourceView.Owner = MainWindowView
        ' On OK the edited copy's values are written back into the original object instead of
        ' swapping in the copy. Anything else holding that object therefore sees the edit. On
        ' cancel the original keeps its old values.
        If EditSourceView.ShowDialog Then
            mysource.CopyTo(myDead)
        End If
        ' This runs after both OK and cancel, because the element was taken out of the library at
        ' the start. The key is read after CopyTo, so a renamed source is stored under its new
        ' name.
        ContamLibrary.SourceElementList.Add(myDead.NameElement, myDead)
    End Sub

#End Region

#Region "DetailListFunctions"


    ''' <summary>
    ''' Builds the label and value rows shown for a species in the library panel.
    ''' </summary>
    Public Function GetSpeciesValuesList(ByVal spcs As ISpecies) As ObservableCollection(Of KeyValuePair(Of String, String))

        ' UnitStrings supplies the display text for a unit index. Each row below passes the same
        ' stored unit index to a converter and to the matching text lookup, so the number and its
        ' label agree.
        Dim mystrings As New nsUnits.UnitStrings
        Dim unitstring As String = Nothing

        ' The rows are added in a fixed order, and the detail panel shows them in that order.
        Dim myDetailList As New ObservableCollection(Of KeyValuePair(Of String, String))

        ' The unit text is picked by the species' concentration unit type. A type not listed
        ' leaves it Nothing, and only the number shows.
        Select Case spcs.GetConcUnitType
            Case nsUnits.UnitTypes.ConcentrationM
                unitstring = mystrings.ConcentrationM(spcs.DefaultConcentrationUnits)
            Case nsUnits.UnitTypes.ConcentrationMD
                unitstring = mystrings.ConcentrationMD(spcs.DefaultConcentrationUnits)
            Case nsUnits.UnitTypes.ConcentrationMDP
                unitstring = mystrings.ConcentrationMDP(spcs.DefaultConcentrationUnits)
            Case nsUnits.UnitTypes.ConcentrationMP
                unitstring = mystrings.ConcentrationMP(spcs.DefaultConcentrationUnits)
            Case nsUnits.UnitTypes.ConcentrationN
                unitstring = mystrings.ConcentrationN(spcs.DefaultConcentrationUnits)
            Case nsUnits.UnitTypes.ConcentrationP
                unitstring = mystrings.ConcentrationP(spcs.DefaultConcentrationUnits)
        End Select

        ' The converters are shared and take the species from SpeciesForConversion, so it is set
        ' before each conversion that depends on it. A species left over from an earlier call
        ' would be used otherwise.
        nsUnits.ConcentrationConverter.SpeciesForConversion = spcs
        ' Stored values are SI. Each is converted to its saved display unit for the panel.
        Dim defcon As Double = nsUnits.ConcentrationConverter.UnitConvert(spcs.DefaultConcentration, spcs.DefaultConcentrationUnits, nsUnits.UnitDirection.SItoIP)

        ' A pair with a Nothing value marks a section heading in the detail panel.
        myDetailList.Add(New KeyValuePair(Of String, String)("Species Properties", Nothing))
        ' ToIG6String, from ContamBase.nsExtensionMethods, formats every number in these panels.
        myDetailList.Add(New KeyValuePair(Of String, String)("Name", spcs.Name))
        myDetailList.Add(New KeyValuePair(Of String, String)("Molecular Weight", spcs.MolecularWeight.ToIG6String))
        ' Each value is converted from its stored SI value to the species' saved display unit
        ' before formatting, and the unit's text is appended after a space.
        myDetailList.Add(New KeyValuePair(Of String, String)("Diffusion Coefficient", nsUnits.MolecularDiffusionConverter.UnitConvert(spcs.MolecularDiffusion, spcs.MolecularDiffusionUnits, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.MolecularDiffusion(spcs.MolecularDiffusionUnits)))
        myDetailList.Add(New KeyValuePair(Of String, String)("Specific Heat", nsUnits.SpecHeatConverter.UnitConvert(spcs.SpecificHeat, spcs.SpecificHeatUnits, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.SpecificHeat(spcs.SpecificHeatUnits)))
        myDetailList.Add(New KeyValuePair(Of String, String)("Mean Diameter", nsUnits.LengthConverter.UnitConvert(spcs.MeanDiameter, spcs.MeanDiameterUnits, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Length(spcs.MeanDiameterUnits)))
        myDetailList.Add(New KeyValuePair(Of String, String)("Effective Density", nsUnits.DensityConverter.UnitConvert(spcs.EffectiveDensity, spcs.EffectiveDensityUnits, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Density(spcs.EffectiveDensityUnits)))
        myDetailList.Add(New KeyValuePair(Of String, String)("Decay Rate", nsUnits.TimeConstantConverter.UnitConvert(spcs.DecayRate, spcs.DecayRateUnits, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.TimeConstant(spcs.DecayRateUnits)))
        ' defcon was converted above, after SpeciesForConversion was set. When unitstring is
        ' Nothing, the & operator treats it as empty, and the text ends with the space.
        myDetailList.Add(New KeyValuePair(Of String, String)("Default Concentration", defcon.ToIG6String & " " & unitstring))
        ' Booleans are shown through ToString, as True or False.
        myDetailList.Add(New KeyValuePair(Of String, String)("Non-trace", spcs.NonTrace.ToString))
        myDetailList.Add(New KeyValuePair(Of String, String)("Simulated", spcs.Simulated.ToString))
        myDetailList.Add(New KeyValuePair(Of String, String)("Description", spcs.Description))

        Return myDetailList
    End Function

    ''' <summary>
    ''' Builds the label and value rows for a source element, per source type. A type not listed
    ''' gives an empty list.
    ''' </summary>
    Public Function GetSourceValuesList(ByVal src As ITyped_Source) As ObservableCollection(Of KeyValuePair(Of String, String))

        ' A new UnitStrings is made per call for the unit text lookups in the rows below.
        Dim mystrings As New nsUnits.UnitStrings

        Dim myDetailList As New ObservableCollection(Of KeyValuePair(Of String, String))

        ' Each case adds a heading row with a Nothing value first, then the name, the converted
        ' quantities with their unit text, the species name, and the description.
        Select Case src.Source_Type
            Case enumSourceType.BoundaryLayer
                myDetailList.Add(New KeyValuePair(Of String, String)("Boundary Layer Source Properties", Nothing))
                Dim bldsrc As Boundary_Layer_Source = CType(src, Boundary_Layer_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", bldsrc.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Film Transfer Coefficient", nsUnits.SpeedConverter.UnitConvert(bldsrc.AverageFilmMassTransferCoefficient, bldsrc.U_afmtc, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Speed(bldsrc.U_afmtc)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Film Density of Air", nsUnits.DensityConverter.UnitConvert(bldsrc.FilmDensityOfAir, bldsrc.U_fdoa, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Density(bldsrc.U_fdoa)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Surface Mass", nsUnits.MassConverter.UnitConvert(bldsrc.AdsorbentMassUnitArea, bldsrc.U_amua, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Mass(bldsrc.U_amua)))
                ' The partition coefficient is shown without conversion or unit text.
                myDetailList.Add(New KeyValuePair(Of String, String)("Partition Coefficient", bldsrc.Partition_Coefficient.ToIG6String))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", bldsrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", bldsrc.Description))
            Case enumSourceType.Burst
                Dim bursrc As Burst_Source = CType(src, Burst_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Burst Source Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", bursrc.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Mass Added to Zone", nsUnits.MassConverter.UnitConvert(bursrc.MassAddedToZone, bursrc.Umass, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Mass(bursrc.Umass)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", bursrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", bursrc.Description))
            Case enumSourceType.Constant
                Dim consrc As Constant_Source = CType(src, Constant_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Constant Coefficient Source Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", consrc.Name))
                ' The species is set before each conversion below that depends on it, for the same
                ' reason as in GetSpeciesValuesList.
                nsUnits.ConSSConverter.SpeciesForConversion = consrc.Species
                myDetailList.Add(New KeyValuePair(Of String, String)("Generation Rate", nsUnits.ConSSConverter.UnitConvert(consrc.GenerationRate, consrc.GenerationRateUnits, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.ConSS(consrc.GenerationRateUnits)))
                ' The removal rate uses a different converter, which also needs the species, so it
                ' gets its own assignment.
                nsUnits.DepFlowConverter.SpeciesForConversion = consrc.Species
                myDetailList.Add(New KeyValuePair(Of String, String)("Removal Rate", nsUnits.DepFlowConverter.UnitConvert(consrc.RemovalRate, consrc.RemovalRateUnits, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.DepFlow(consrc.RemovalRateUnits)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", consrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", consrc.Description))
            Case enumSourceType.Cutoff
                Dim cutsrc As Cutoff_Source = CType(src, Cutoff_Source)
                Dim concstring As String = Nothing
                ' The concentration unit text is chosen by the species' concentration unit type,
                ' as in GetSpeciesValuesList, but indexed by this source's own cutoff unit.
                Select Case cutsrc.Species.GetConcUnitType
                    Case nsUnits.UnitTypes.ConcentrationM
                        concstring = mystrings.ConcentrationM(cutsrc.u_c)
                    Case nsUnits.UnitTypes.ConcentrationMD
                        concstring = mystrings.ConcentrationMD(cutsrc.u_c)
                    Case nsUnits.UnitTypes.ConcentrationMDP
                        concstring = mystrings.ConcentrationMDP(cutsrc.u_c)
                    Case nsUnits.UnitTypes.ConcentrationMP
                        concstring = mystrings.ConcentrationMP(cutsrc.u_c)
                    Case nsUnits.UnitTypes.ConcentrationN
                        concstring = mystrings.ConcentrationN(cutsrc.u_c)
                    Case nsUnits.UnitTypes.ConcentrationP
                        concstring = mystrings.ConcentrationP(cutsrc.u_c)
                End Select
                myDetailList.Add(New KeyValuePair(Of String, String)("Cutoff Concentration Source Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", cutsrc.Name))
                ' The generation rate and the cutoff concentration use two different shared
                ' converters, so each is given the species before its conversion.
                nsUnits.ConSSConverter.SpeciesForConversion = cutsrc.Species
                myDetailList.Add(New KeyValuePair(Of String, String)("Generation Rate", nsUnits.ConSSConverter.UnitConvert(cutsrc.GenerationRate, cutsrc.u_g, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.ConSS(cutsrc.u_g)))
                nsUnits.ConcentrationConverter.SpeciesForConversion = cutsrc.Species
                myDetailList.Add(New KeyValuePair(Of String, String)("Cutoff Concentration", nsUnits.ConcentrationConverter.UnitConvert(cutsrc.CutoffConcentration, cutsrc.u_c, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & concstring))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", cutsrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", cutsrc.Description))
            Case enumSourceType.DecayingEmissions
                Dim decsrc As Decaying_Source = CType(src, Decaying_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Decaying Source Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", decsrc.Name))
                nsUnits.ConSSConverter.SpeciesForConversion = decsrc.Species
                myDetailList.Add(New KeyValuePair(Of String, String)("Initial Emission Rate", nsUnits.ConSSConverter.UnitConvert(decsrc.InitialEmissionRate, decsrc.u_ier, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.ConSS(decsrc.u_ier)))
                ' The decay constant is converted without setting a species, since no species is
                ' assigned to TimeConstantConverter here.
                myDetailList.Add(New KeyValuePair(Of String, String)("Decay Constant", nsUnits.TimeConstantConverter.UnitConvert(decsrc.DecayConstant, decsrc.u_dc, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.TimeConstant(decsrc.u_dc)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", decsrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", decsrc.Description))
            Case enumSourceType.DepositionRate
                Dim deprsrc As Deposition_Rate_Source = CType(src, Deposition_Rate_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Deposition Rate Sink Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", deprsrc.Name))
                ' A deposition rate sink has a single converted value, shown with its time
                ' constant unit text.
                myDetailList.Add(New KeyValuePair(Of String, String)("Deposition Rate", nsUnits.TimeConstantConverter.UnitConvert(deprsrc.DepositionRate, deprsrc.u_dr, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.TimeConstant(deprsrc.u_dr)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", deprsrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", deprsrc.Description))
            Case enumSourceType.DepositionVelocity
                Dim develsrc As Deposition_Velocity_Source = CType(src, Deposition_Velocity_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Deposition Velocity Sink Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", develsrc.Name))
                ' Velocity and area are converted with their own stored unit indexes, and neither
                ' conversion sets a species.
                myDetailList.Add(New KeyValuePair(Of String, String)("Deposition Velocity", nsUnits.SpeedConverter.UnitConvert(develsrc.DepositionVelocity, develsrc.u_DepVel, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Speed(develsrc.u_DepVel)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Deposition Surface Area", nsUnits.AreaConverter.UnitConvert(develsrc.DepArea, develsrc.u_DepArea, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Area(develsrc.u_DepArea)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", develsrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", develsrc.Description))
            Case enumSourceType.DepositionVelocityResuspension
                Dim devrsrc As Deposition_Velocity_Resuspension_Source = CType(src, Deposition_Velocity_Resuspension_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Deposition And Resuspension Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", devrsrc.Name))
                ' The member names of this source are used as they stand. Each value is paired
                ' with its own unit index for conversion and for unit text.
                myDetailList.Add(New KeyValuePair(Of String, String)("Deposition Velocity", nsUnits.SpeedConverter.UnitConvert(devrsrc.dV, devrsrc.u_V, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Speed(devrsrc.u_V)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Deposition Surface Area", nsUnits.AreaConverter.UnitConvert(devrsrc.dA, devrsrc.u_dA, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Area(devrsrc.u_dA)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Resuspension Rate", nsUnits.TimeConstantConverter.UnitConvert(devrsrc.R, devrsrc.u_R, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.TimeConstant(devrsrc.u_R)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Resuspension Surface Area", nsUnits.AreaConverter.UnitConvert(devrsrc.rA, devrsrc.u_rA, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Area(devrsrc.u_rA)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", devrsrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", devrsrc.Description))
            Case enumSourceType.NrccPeak
                Dim pksrc As Peak_Source = CType(src, Peak_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("NRCC Peak Source Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", pksrc.Name))
                ' Only the peak emission rate needs the species. The fitting parameter is shown
                ' without units, and the time of the peak uses the duration converter.
                nsUnits.ConSSConverter.SpeciesForConversion = pksrc.Species
                myDetailList.Add(New KeyValuePair(Of String, String)("Peak Emission Rate", nsUnits.ConSSConverter.UnitConvert(pksrc.PeakEmissionRate, pksrc.u_per, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.ConSS(pksrc.u_per)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Fitting Parameter", pksrc.ShapeCoefficient.ToIG6String))
                myDetailList.Add(New KeyValuePair(Of String, String)("Time of Peak", nsUnits.DurationConverter.UnitConvert(pksrc.TimeOfPeak, pksrc.u_t, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Time(pksrc.u_t)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", pksrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", pksrc.Description))
            Case enumSourceType.NrccPowerLaw
                Dim plsrc As PowerLaw_Source = CType(src, PowerLaw_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("NRCC Power Law Source Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", plsrc.Name))
                ' The species is set once here and serves both ConSS conversions in this case.
                nsUnits.ConSSConverter.SpeciesForConversion = plsrc.Species
                myDetailList.Add(New KeyValuePair(Of String, String)("Initial Emission Factor", nsUnits.ConSSConverter.UnitConvert(plsrc.GetInitialEmisionFactor, plsrc.u_pc, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.ConSS(plsrc.u_pc)))
                ' The coefficient is converted with a fixed unit code given as a Short literal
                ' instead of a stored unit, and no unit text is appended.
                myDetailList.Add(New KeyValuePair(Of String, String)("Coefficient", nsUnits.ConSSConverter.UnitConvert(plsrc.PLconstant, 29S, nsUnits.UnitDirection.SItoIP).ToIG6String))
                myDetailList.Add(New KeyValuePair(Of String, String)("Exponent", plsrc.PLexponent.ToIG6String))
                ' The trigger time is shown under the label "PL Model Time", converted with the
                ' source's time unit.
                myDetailList.Add(New KeyValuePair(Of String, String)("PL Model Time", nsUnits.DurationConverter.UnitConvert(plsrc.TriggerTime, plsrc.u_t, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.Time(plsrc.u_t)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", plsrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", plsrc.Description))
            Case enumSourceType.PressureDriven
                Dim presrc As Pressure_Source = CType(src, Pressure_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Pressure Driven Source Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", presrc.Name))
                ' Only the generation rate needs the species. The pressure exponent is shown as a
                ' plain number.
                nsUnits.ConSSConverter.SpeciesForConversion = presrc.Species
                myDetailList.Add(New KeyValuePair(Of String, String)("Generation Rate", nsUnits.ConSSConverter.UnitConvert(presrc.GenerationRate, presrc.u_g, nsUnits.UnitDirection.SItoIP).ToIG6String & " " & mystrings.ConSS(presrc.u_g)))
                myDetailList.Add(New KeyValuePair(Of String, String)("Pressure Exponent", presrc.PressureExponent.ToIG6String))
                myDetailList.Add(New KeyValuePair(Of String, String)("Species", presrc.Species.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", presrc.Description))
            Case enumSourceType.Super_Source
                Dim supersrc As Super_Source = CType(src, Super_Source)
                myDetailList.Add(New KeyValuePair(Of String, String)("Super Source/Sink Element Properties", Nothing))
                myDetailList.Add(New KeyValuePair(Of String, String)("Name", supersrc.Name))
                myDetailList.Add(New KeyValuePair(Of String, String)("Description", supersrc.Description))
                ' The sub-source names are joined into one row value, each followed by ", ".
                Dim tmpstring As String = ""
                ' Each sub-source is read as a Typed_Source to get its name.
                For Each value As Typed_Source In supersrc.SubSourceList
                    tmpstring &= value.Name & ", "
                Next
                ' Trims the trailing ", " from the joined names. For sub-sources A and B the loop
                ' gives "A, B, " and this leaves "A, B". At least one sub-source is required,
                ' since with none the length is negative and Substring throws.
                tmpstring = tmpstring.Substring(0, tmpstring.Length - 2)
                myDetailList.Add(New KeyValuePair(Of String, String)("Sub Source Names", tmpstring))
        End Select

        ' For a source type that has no case above, the list is returned empty.
        Return myDetailList
    End Function

#End Region

#Region "Properties"

    ''' <summary>
    ''' The backing field starts at the enum's default value until the constructor sets Category.
    ''' </summary>
    Dim MIBENIX_View As MibenixDB.enuView
    Public Property MIBENIXView() As MibenixDB.enuView
        Get
            Return MIBENIX_View
        End Get
        Set(ByVal value As MibenixDB.enuView)
            ' The checked flags update only on a real change, so code that needs them in a known
            ' state sets them directly, as the constructor does. Setting the view does not rebuild
            ' the trees; ChangeMIBENIXView does that.
            If MIBENIX_View <> value Then
                MIBENIX_View = value
                ' Category checks the category toggle. Any other view value checks the division
                ' toggle.
                If MIBENIX_View = MibenixDB.enuView.Category Then
                    DivisionsChecked = False
                    CategoriesChecked = True
                Else
                    DivisionsChecked = True
                    CategoriesChecked = False
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The backing field starts at the enum's default value until the constructor sets Material.
    ''' </summary>
    Dim PartCoef_View As PartCoefDB.enuView
    Public Property PartCoefView() As PartCoefDB.enuView
        Get
            Return PartCoef_View
        End Get
        Set(ByVal value As PartCoefDB.enuView)
            ' As with MIBENIXView, the flags update only on a change, and ChangePartCoefView rebuilds
            ' the trees.
            If PartCoef_View <> value Then
                PartCoef_View = value
                ' Reference checks the reference toggle. Any other view value checks the material
                ' toggle.
                If PartCoef_View = PartCoefDB.enuView.Reference Then
                    MaterialsChecked = False
                    ReferencesChecked = True
                Else
                    MaterialsChecked = True
                    ReferencesChecked = False
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' Values is read fresh from the current library on each get, so after NewLibrary replaces the
    ''' library, the change notice makes the binding read the new list.
    ''' </summary>
    Public ReadOnly Property SpeciesList() As ObservableCollection(Of ISpecies)
        Get
            Return ContamLibrary.SpeciesList.Values
        End Get
    End Property

    ''' <summary>
    ''' The tab indexes set in this class are 1 after a search that found records and 2 after a
    ''' successful wizard run.
    ''' </summary>
    Dim SelectedTab_Index As Integer
    Public Property SelectedTabIndex() As Integer
        Get
            Return SelectedTab_Index
        End Get
        Set(ByVal value As Integer)
            SelectedTab_Index = value
            OnPropertyChanged("SelectedTabIndex")
        End Set
    End Property

    Dim Selected_Species As ISpecies
    ''' <summary>
    ''' The setter also derives the species edit and delete flags and the species detail rows, so
    ''' selecting a species updates the whole species panel.
    ''' </summary>
    Public Property SelectedSpecies() As ISpecies
        Get
            Return Selected_Species
        End Get
        Set(ByVal value As ISpecies)
            Selected_Species = value
            OnPropertyChanged("SelectedSpecies")

            ' Editing needs only a selection, while deletion below also depends on whether the
            ' species is used.
            EditSpeciesEnabled = Not (SelectedSpecies Is Nothing)

            If SelectedSpecies Is Nothing Then
                DeleteSpeciesEnabled = False
                LibrarySpeciesDetailList = Nothing

            Else
                ' The detail rows are rebuilt from the current values on each selection, so they
                ' show the species as it is now.
                LibrarySpeciesDetailList = GetSpeciesValuesList(Selected_Species)
                ' A species used in the library cannot be deleted, so the delete command stays off
                ' for it.
                If ContamLibrary.IsSpeciesUsed(SelectedSpecies.Name) Then
                    DeleteSpeciesEnabled = False
                Else
                    DeleteSpeciesEnabled = True
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like SpeciesList, this reads through the current library on each get.
    ''' </summary>
    Public ReadOnly Property SourceList() As ObservableCollection(Of ITyped_Source)
        Get
            Return ContamLibrary.SourceElementList.Values
        End Get
    End Property

    Dim Selected_Source As ITyped_Source
    ''' <summary>
    ''' The setter derives the source edit and delete flags and the detail rows, and the delete flag
    ''' depends on super-source membership.
    ''' </summary>
    Public Property SelectedSource() As ITyped_Source
        Get

            Return Selected_Source
        End Get
        Set(ByVal value As ITyped_Source)
            Selected_Source = value
            OnPropertyChanged("SelectedSource")

            ' Editing needs only a selected source.
            EditSourceEnabled = Not (SelectedSource Is Nothing)

            If Selected_Source Is Nothing Then
                DeleteSourceEnabled = False
                LibrarySourceDetailList = Nothing

            Else
                ' The rows come from GetSourceValuesList, so a source type it does not list shows
                ' an empty panel.
                LibrarySourceDetailList = GetSourceValuesList(Selected_Source)
                ' A source that belongs to a super source cannot be deleted.
                If ContamLibrary.IsSourceUsedBySuperSource(SelectedSource.Name) Then
                    DeleteSourceEnabled = False
                Else
                    DeleteSourceEnabled = True
                End If
            End If

        End Set
    End Property

    ''' <summary>
    ''' This and the flag properties below store the value and raise the change notice on every set,
    ''' even when the value is unchanged.
    ''' </summary>
    Dim Edit_Source_Enabled As Boolean
    Public Property EditSourceEnabled() As Boolean
        Get
            Return Edit_Source_Enabled
        End Get
        Set(ByVal value As Boolean)
            Edit_Source_Enabled = value
            OnPropertyChanged("EditSourceEnabled")
        End Set
    End Property

    Dim Edit_Species_Enabled As Boolean
    Public Property EditSpeciesEnabled() As Boolean
        Get
            Return Edit_Species_Enabled
        End Get
        Set(ByVal value As Boolean)
            Edit_Species_Enabled = value
            OnPropertyChanged("EditSpeciesEnabled")
        End Set
    End Property

    Dim Delete_Source_Enabled As Boolean
    Public Property DeleteSourceEnabled() As Boolean
        Get
            Return Delete_Source_Enabled
        End Get
        Set(ByVal value As Boolean)
            Delete_Source_Enabled = value
            OnPropertyChanged("DeleteSourceEnabled")
        End Set
    End Property

    Dim Delete_Species_Enabled As Boolean
    Public Property DeleteSpeciesEnabled() As Boolean
        Get
            Return Delete_Species_Enabled
        End Get
        Set(ByVal value As Boolean)
            Delete_Species_Enabled = value
            OnPropertyChanged("DeleteSpeciesEnabled")
        End Set
    End Property

    Dim Library_Filepath As String
    Public Property LibraryFilepath() As String
        Get
            Return Library_Filepath
        End Get
        Set(ByVal value As String)
            ' The notice for the path is raised before the file name is derived, so
            ' LibraryFilename raises its own notice next.
            Library_Filepath = value
            OnPropertyChanged("LibraryFilepath")
            ' The display name follows the path, and an empty path gives an empty name.
            LibraryFilename = Path.GetFileName(Library_Filepath)
        End Set
    End Property


    Dim Library_Filename As String
    Public Property LibraryFilename() As String
        Get
            Return Library_Filename
        End Get
        Set(ByVal value As String)
            Library_Filename = value
            OnPropertyChanged("LibraryFilename")
        End Set
    End Property

    ''' <summary>
    ''' The maximum description length comes from the library object, so the view's limit follows
    ''' the library in use.
    ''' </summary>
    Public ReadOnly Property MaxDescrLength() As Integer
        Get
            Return ContamLibrary.DescrMaxLength
        End Get
    End Property

    ''' <summary>
    ''' The description has no backing field of its own. It reads and writes the shared library
    ''' directly, so replacing the library needs a change notice for this property.
    ''' </summary>
    Public Property LibraryDescription() As String
        Get
            Return ContamLibrary.Description
        End Get
        Set(ByVal value As String)
            ContamLibrary.Description = value
            OnPropertyChanged("LibraryDescription")
        End Set
    End Property

    Dim Create_Browse_Source_Enabled As Boolean
    ''' <summary>
    ''' The two browse create flags are set only by ChangeSelectedBrowseNode. They are reset each
    ''' time a node is selected and turned on for the node types listed there.
    ''' </summary>
    Public Property CreateBrowseSourceEnabled() As Boolean
        Get
            Return Create_Browse_Source_Enabled
        End Get
        Set(ByVal value As Boolean)
            Create_Browse_Source_Enabled = value
            OnPropertyChanged("CreateBrowseSourceEnabled")
        End Set
    End Property

    Dim Create_Browse_Super_Enabled As Boolean
    Public Property CreateBrowseSuperEnabled() As Boolean
        Get
            Return Create_Browse_Super_Enabled
        End Get
        Set(ByVal value As Boolean)
            Create_Browse_Super_Enabled = value
            OnPropertyChanged("CreateBrowseSuperEnabled")
        End Set
    End Property

    Dim Create_Search_Source_Enabled As Boolean
    ''' <summary>
    ''' The two search create flags are set only by ChangeSelectedSearchNode, under the same rules
    ''' as the browse flags.
    ''' </summary>
    Public Property CreateSearchSourceEnabled() As Boolean
        Get
            Return Create_Search_Source_Enabled
        End Get
        Set(ByVal value As Boolean)
            Create_Search_Source_Enabled = value
            OnPropertyChanged("CreateSearchSourceEnabled")
        End Set
    End Property

    Dim Create_Search_Super_Enabled As Boolean
    Public Property CreateSearchSuperEnabled() As Boolean
        Get
            Return Create_Search_Super_Enabled
        End Get
        Set(ByVal value As Boolean)
            Create_Search_Super_Enabled = value
            OnPropertyChanged("CreateSearchSuperEnabled")
        End Set
    End Property

    Dim Divisions_Enabled As Boolean
    ''' <summary>
    ''' OpenDatabase turns all four grouping toggles off on each successful dialog, then turns back
    ''' on only the pair for a MIBENIX or PartCoef database.
    ''' </summary>
    Public Property DivisionsEnabled() As Boolean
        Get
            Return Divisions_Enabled
        End Get
        Set(ByVal value As Boolean)
            Divisions_Enabled = value
            OnPropertyChanged("DivisionsEnabled")
        End Set
    End Property

    Dim Categories_Enabled As Boolean
    Public Property CategoriesEnabled() As Boolean
        Get
            Return Categories_Enabled
        End Get
        Set(ByVal value As Boolean)
            Categories_Enabled = value
            OnPropertyChanged("CategoriesEnabled")
        End Set
    End Property

    Dim Materials_Enabled As Boolean
    Public Property MaterialsEnabled() As Boolean
        Get
            Return Materials_Enabled
        End Get
        Set(ByVal value As Boolean)
            Materials_Enabled = value
            OnPropertyChanged("MaterialsEnabled")
        End Set
    End Property

    Dim References_Enabled As Boolean
    Public Property ReferencesEnabled() As Boolean
        Get
            Return References_Enabled
        End Get
        Set(ByVal value As Boolean)
            References_Enabled = value
            OnPropertyChanged("ReferencesEnabled")
        End Set
    End Property

    Dim Divisions_Checked As Boolean
    ''' <summary>
    ''' Setting a checked flag does not change MIBENIXView or PartCoefView in this class. The view
    ''' properties set the flags, not the other way round.
    ''' </summary>
    Public Property DivisionsChecked() As Boolean
        Get
            Return Divisions_Checked
        End Get
        Set(ByVal value As Boolean)
            Divisions_Checked = value
            OnPropertyChanged("DivisionsChecked")
        End Set
    End Property

    Dim Categories_Checked As Boolean
    Public Property CategoriesChecked() As Boolean
        Get
            Return Categories_Checked
        End Get
        Set(ByVal value As Boolean)
            Categories_Checked = value
            OnPropertyChanged("CategoriesChecked")
        End Set
    End Property

    Dim Materials_Checked As Boolean
    Public Property MaterialsChecked() As Boolean
        Get
            Return Materials_Checked
        End Get
        Set(ByVal value As Boolean)
            Materials_Checked = value
            OnPropertyChanged("MaterialsChecked")
        End Set
    End Property

    Dim References_Checked As Boolean
    Public Property ReferencesChecked() As Boolean
        Get
            Return References_Checked
        End Get
        Set(ByVal value As Boolean)
            References_Checked = value
            OnPropertyChanged("ReferencesChecked")
        End Set
    End Property

    Dim Window_Title As String
    ''' <summary>
    ''' The title is set to the bare program name at start and after a failed load, and to the name
    ''' plus the database file name after a successful open.
    ''' </summary>
    Public Property WindowTitle() As String
        Get
            Return Window_Title
        End Get
        Set(ByVal value As String)
            Window_Title = value
            OnPropertyChanged("WindowTitle")
        End Set
    End Property

    Dim Browse_List As ObservableCollection(Of IDBViewModel)
    ''' <summary>
    ''' Each rebuild assigns a new collection here instead of changing items in place, so the tree
    ''' always rebinds through this notice.
    ''' </summary>
    Public Property BrowseList() As ObservableCollection(Of IDBViewModel)
        Get
            Return Browse_List
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            Browse_List = value
            OnPropertyChanged("BrowseList")
        End Set
    End Property

    Dim Search_DetailList As ObservableCollection(Of KeyValuePair(Of String, String))
    ''' <summary>
    ''' The search panel's rows are replaced whenever a search node is selected, and cleared when a
    ''' database opens.
    ''' </summary>
    Public Property SearchDetailList() As ObservableCollection(Of KeyValuePair(Of String, String))
        Get
            Return Search_DetailList
        End Get
        Set(ByVal value As ObservableCollection(Of KeyValuePair(Of String, String)))
            Search_DetailList = value
            OnPropertyChanged("SearchDetailList")
        End Set
    End Property

    Dim LibrarySource_DetailList As ObservableCollection(Of KeyValuePair(Of String, String))
    ''' <summary>
    ''' This is Nothing while no source is selected, and otherwise holds the rows built from the
    ''' selected source.
    ''' </summary>
    Public Property LibrarySourceDetailList() As ObservableCollection(Of KeyValuePair(Of String, String))
        Get
            Return LibrarySource_DetailList
        End Get
        Set(ByVal value As ObservableCollection(Of KeyValuePair(Of String, String)))
            LibrarySource_DetailList = value
            OnPropertyChanged("LibrarySourceDetailList")
        End Set
    End Property

    Dim LibrarySpecies_DetailList As ObservableCollection(Of KeyValuePair(Of String, String))
    ''' <summary>
    ''' This is Nothing while no species is selected, and otherwise holds the rows built for the
    ''' selected species.
    ''' </summary>
    Public Property LibrarySpeciesDetailList() As ObservableCollection(Of KeyValuePair(Of String, String))
        Get
            Return LibrarySpecies_DetailList
        End Get
        Set(ByVal value As ObservableCollection(Of KeyValuePair(Of String, String)))
            LibrarySpecies_DetailList = value
            OnPropertyChanged("LibrarySpeciesDetailList")
        End Set
    End Property

    Dim Browse_DetailList As ObservableCollection(Of KeyValuePair(Of String, String))
    Public Property BrowseDetailList() As ObservableCollection(Of KeyValuePair(Of String, String))
        Get
            Return Browse_DetailList
        End Get
        Set(ByVal value As ObservableCollection(Of KeyValuePair(Of String, String)))
            Browse_DetailList = value
            OnPropertyChanged("BrowseDetailList")
        End Set
    End Property


    Dim Search_List As ObservableCollection(Of IDBViewModel)
    ''' <summary>
    ''' SearchDB assigns a new collection after each search. The MIBENIX and PartCoef rebuild
    ''' methods then clear and refill it in place.
    ''' </summary>
    Public Property SearchList() As ObservableCollection(Of IDBViewModel)
        Get
            Return Search_List
        End Get
        Set(ByVal value As ObservableCollection(Of IDBViewModel))
            Search_List = value
            OnPropertyChanged("SearchList")
        End Set
    End Property

#End Region

End Class
