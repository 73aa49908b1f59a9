' Main WPF window code-behind. It adapts the Window to the IViewVB interface, creates its view
' model, and forwards menu, button, tree-selection and command events to it. The constructor runs
' in a set order: first it builds the view model and sets it as DataContext, then it maps each key
' the view service reports to a dialog window type, and last it binds the Open and Search
' commands. Every handler gets the view model back by casting DataContext, so DataContext must
' stay a ContamLinkWindowViewModel while the window is open. Library file dialogs run here, and
' only the chosen path is handed to the view model.
Imports System.ComponentModel
Imports ContamBase.nsView
Imports System.Reflection
Imports System.IO
Imports Microsoft.Win32
Imports System.Windows
Imports System.Windows.Input

Partial Public Class ContamLinkWindow
    Implements IViewVB

    ''' <summary>
    ''' Shadows the Window property so the interface member reads and writes the same WPF
    ''' DataContext. Markup bindings therefore see a value set through either the interface or the
    ''' window.
    ''' </summary>
    Public Shadows Property DataContext As Object Implements IViewVB.DataContext
        Get
            Return MyBase.DataContext
        End Get
        Set(ByVal value As Object)
            MyBase.DataContext = value
        End Set
    End Property

    ''' <summary>
    ''' Interface member that forwards to Window.ShowDialog and returns True, False or Nothing
    ''' exactly as the base does.
    ''' </summary>
    Public Shadows Function ShowDialog() As Nullable(Of Boolean) Implements IViewVB.ShowDialog
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Typed as Object to satisfy the interface. The setter casts to Window, so a non-Window value
    ''' throws InvalidCastException, while Nothing clears the owner.
    ''' </summary>
    Public Shadows Property Owner As Object Implements IViewVB.Owner
        Get
            Return MyBase.Owner
        End Get
        Set(ByVal value As Object)
            MyBase.Owner = CType(value, Window)
        End Set
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim wVM As New ContamLinkWindowViewModel(Me)
        ' The view model receives Me before it becomes the DataContext. This assignment goes
        ' through the shadowing property above, which writes the base DataContext.
        DataContext = wVM

        'Register the dialog boxes
        Try
            ' Copies the keys into a list first, so the loop walks a snapshot taken before any
            ' SetViewObject call. Keys with no matching Case below get no view type from this
            ' window; for example, a key "EditXYZ" falls through the Select untouched.
            Dim wViews As New List(Of String)(ContamLinkWindowViewModel.ViewService.GetKeys)
            For Each id As String In wViews
                Select Case id
                    Case "DBSelect"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(DBSelectWindow))
                    Case "PickSourceModel"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(PickSourceModelWindow))
                    Case "PickSpecies"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(PickSpeciesWindow))
                    Case "PickSubSources"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(PickSubSourcesWindow))
                    Case "Search"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(SearchWindow))
                    Case "EditBLD"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditBLDWindow))
                    Case "EditBRS"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditBRSWindow))
                    Case "EditCSS"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditCSSWindow))
                    Case "EditCUT"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditCUTWindow))
                    Case "EditDRS"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditDRSWindow))
                    Case "EditDVR"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditDVRWindow))
                    Case "EditDVS"
                        ' The EditDVS key maps to the EditDVSSource type, whose name does not
                        ' follow the Edit...Window pattern of the other keys.
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditDVSSource))
                    Case "EditEDS"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditEDSWindow))
                    Case "EditPKM"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditPKMWindow))
                    Case "EditPLM"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditPLMWindow))
                    Case "EditPRS"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditPRSWindow))
                    Case "EditSpecies"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditSpeciesWindow))
                    Case "EditSUP"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(EditSUPWindow))
                    Case "dataPopup"
                        ContamLinkWindowViewModel.ViewService.SetViewObject(id, GetType(DataPopup))
                End Select
            Next
        Catch ex As Exception
            ' An exception from GetKeys or any SetViewObject is shown and swallowed. Registration
            ' stops at that key, and the constructor still goes on to the command bindings.
            MessageBox.Show(ex.Message)
        End Try

        'Assign Command Binding
        Me.CommandBindings.Add(New CommandBinding(ApplicationCommands.Open, New ExecutedRoutedEventHandler(AddressOf FileOpenCommand_Click)))
        ' Open uses the built-in ApplicationCommands.Open and its default gesture, while Search
        ' uses the shared Ctrl+S command. The handlers take RoutedEventArgs, which VB relaxed
        ' delegate conversion accepts for ExecutedRoutedEventHandler.
        Me.CommandBindings.Add(New CommandBinding(ContamLinkCommands.commSearch, New ExecutedRoutedEventHandler(AddressOf SearchCommand_Click)))
    End Sub

#Region "Form Event Handlers"
#Region "Menu Event Handlers"
    Private Sub Exit_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Divisions and Categories set the MIBENIX view mode and then ask the view model to rebuild.
    ''' The assignment must come before ChangeMIBENIXView so the call works with the new mode.
    ''' </summary>
    Private Sub Divisions_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.MIBENIXView = MibenixDB.enuView.Division
        wVM.ChangeMIBENIXView()
    End Sub

    Private Sub Categories_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.MIBENIXView = MibenixDB.enuView.Category
        wVM.ChangeMIBENIXView()
    End Sub

    ''' <summary>
    ''' Same pattern for the partition-coefficient view: set the mode first, then call
    ''' ChangePartCoefView.
    ''' </summary>
    Private Sub Materials_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.PartCoefView = PartCoefDB.enuView.Material
        wVM.ChangePartCoefView()
    End Sub

    Private Sub References_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.PartCoefView = PartCoefDB.enuView.Reference
        wVM.ChangePartCoefView()
    End Sub
#End Region

#Region "TreeView Event Handlers"
    ''' <summary>
    ''' e.NewValue is cast to IDBViewModel, so a selected item of any other type throws
    ''' InvalidCastException. When the selection is cleared, NewValue is Nothing and passes through
    ''' as Nothing.
    ''' </summary>
    Private Sub Browse_TreeView_SelectedItemChanged(ByVal sender As Object, ByVal e As System.Windows.RoutedPropertyChangedEventArgs(Of Object))
        Dim wNode As IDBViewModel = CType(e.NewValue, IDBViewModel)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.ChangeSelectedBrowseNode(wNode)
    End Sub

    ''' <summary>
    ''' Same cast and rules as the browse tree, but the node goes to the search-side selection.
    ''' </summary>
    Private Sub Search_TreeView_SelectedItemChanged(ByVal sender As Object, ByVal e As System.Windows.RoutedPropertyChangedEventArgs(Of Object))
        Dim wNode As IDBViewModel = CType(e.NewValue, IDBViewModel)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.ChangeSelectedSearchNode(wNode)
    End Sub

    ''' <summary>
    ''' CreateSource takes the tree to use first and a flag second, True for a super source and
    ''' False for a plain one. These four context-menu handlers cover every combination of the two
    ''' arguments.
    ''' </summary>
    Private Sub Search_CreateSuper_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.CreateSource(ContamLinkWindowViewModel.TreeToUse.search, True)
    End Sub

    Private Sub Search_CreateSource_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.CreateSource(ContamLinkWindowViewModel.TreeToUse.search, False)
    End Sub

    Private Sub Browse_CreateSource_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.CreateSource(ContamLinkWindowViewModel.TreeToUse.browse, False)
    End Sub

    Private Sub Browse_CreateSuper_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.CreateSource(ContamLinkWindowViewModel.TreeToUse.browse, True)
    End Sub
#End Region

#Region "Button Event Handlers"
    ''' <summary>
    ''' The buttons repeat the same four CreateSource combinations as the context-menu handlers
    ''' above, so both paths produce the same result.
    ''' </summary>
    Private Sub CreateBrowseSource_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.CreateSource(ContamLinkWindowViewModel.TreeToUse.browse, False)
    End Sub

    Private Sub CreateBrowseSuperButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.CreateSource(ContamLinkWindowViewModel.TreeToUse.browse, True)
    End Sub

    Private Sub CreateSearchSource_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.CreateSource(ContamLinkWindowViewModel.TreeToUse.search, False)
    End Sub

    Private Sub CreateSearchSuperButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.CreateSource(ContamLinkWindowViewModel.TreeToUse.search, True)
    End Sub
#End Region

#Region "Other Event Handlers"
    ''' <summary>
    ''' EndProgram runs on every close attempt. The CancelEventArgs is not passed on, so the view
    ''' model cannot cancel the close from here.
    ''' </summary>
    Private Sub Window_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.EndProgram()
    End Sub

    ''' <summary>
    ''' Only a confirmed dialog forwards a file name. Cancelling leaves the currently loaded library
    ''' unchanged.
    ''' </summary>
    Private Sub BrowseLib_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)

        Dim openFileDlg As New Microsoft.Win32.OpenFileDialog
        With openFileDlg
            .Filter = "CONTAM Library (*.lb0) | *.lb0"
            .FilterIndex = 0
            .Title = "Select the libray file to open."
            If .ShowDialog() = True Then
                Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
                wVM.OpenLibrary(.FileName)
            End If
        End With

    End Sub

    ''' <summary>
    ''' The species and source buttons pass no arguments, so each acts on state the view model
    ''' already holds.
    ''' </summary>
    Private Sub EditSpecies_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.EditSpecies()
    End Sub

    Private Sub NewSpecies_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.NewSpecies()
    End Sub

    Private Sub DeleteSpecies_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.DeleteSpecies()
    End Sub

    Private Sub New_Library_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.NewLibrary()
    End Sub

    ''' <summary>
    ''' An empty LibraryFilepath is treated as a library with no file yet, so the user is asked for
    ''' a name and the save goes through SaveLibraryAs. Otherwise SaveLibrary writes to the known
    ''' path. For example, a new library with path "" opens the dialog, while one opened from a.lb0
    ''' saves straight back without prompting.
    ''' </summary>
    Private Sub Save_Library_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        Dim saveFileDlg As New Microsoft.Win32.SaveFileDialog
        'Check for an existing library
        If wVM.LibraryFilepath.Length = 0 Then
            With saveFileDlg
                .Filter = "CONTAM Library (*.lb0) | *.lb0"
                .FilterIndex = 0
                If .ShowDialog() = True Then
                    wVM.SaveLibraryAs(.FileName)
                End If
            End With
        Else
            wVM.SaveLibrary()
        End If

    End Sub

    ''' <summary>
    ''' Always prompts, even when a path is already known. Cancelling the dialog saves nothing.
    ''' </summary>
    Private Sub Save_LibraryAs_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim saveFileDlg As New Microsoft.Win32.SaveFileDialog
        With saveFileDlg
            .Filter = "CONTAM Library (*.lb0) | *.lb0"
            .FilterIndex = 0
            If .ShowDialog() = True Then
                Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
                wVM.SaveLibraryAs(.FileName)
            End If
        End With

    End Sub

    Private Sub EditSource_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.EditSource()
    End Sub

    Private Sub NewSource_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.NewSource()
    End Sub

    Private Sub DeleteSource_Button_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.DeleteSource()
    End Sub

#End Region
#End Region


    ''' <summary>
    ''' Builds an About box from three values: the assembly version, the image's bitness, and the
    ''' entry assembly file's last write time, which is shown as the build date.
    ''' </summary>
    Private Sub About_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        'Generate the About Dialog
        'Get the Build Date
        Dim s As String = System.Reflection.Assembly.GetEntryAssembly().CodeBase
        ' CodeBase is a file URI. Uri.LocalPath turns it into a file-system path that
        ' File.GetLastWriteTime can read.
        Dim u As Uri = New Uri(s)
        Dim dt As Date = File.GetLastWriteTime(u.LocalPath)

        'Get Bit Version From The Executing Assembly.
        Dim executingAssembly As Assembly = Assembly.GetExecutingAssembly()
        ' The module is looked up by the file name ContamLink.exe, so the executing assembly's
        ' module must carry that name for GetPEKind below to run.
        Dim ilModule As [Module] = executingAssembly.GetModule("ContamLink.exe")
        Dim appPortableExecutableKind As PortableExecutableKinds
        Dim appImageFileMachine As ImageFileMachine
        ilModule.GetPEKind(appPortableExecutableKind, appImageFileMachine)
        Dim appBitString As String
        ' PE32Plus is tested first, so a 64-bit image reports 64-bit. Required32Bit reports
        ' 32-bit. An image with neither flag reports Any CPU; for example, an x86 build sets
        ' Required32Bit without PE32Plus and gives " 32-bit".
        If CBool((appPortableExecutableKind And PortableExecutableKinds.PE32Plus)) Then
            appBitString = " " & "64-bit"
        ElseIf CBool((appPortableExecutableKind And PortableExecutableKinds.Required32Bit)) Then
            appBitString = " " & "32-bit"
        Else
            appBitString = " " & "Any CPU"
        End If

        'Get the Version Number
        Dim txtVersion As String = Assembly.GetExecutingAssembly().GetName().Version.ToString()


        Dim strHeader As String = "About"
        ' The body reads "ContamLink: " followed by the four-part version and the bitness text.
        ' The write time appears on the next line, formatted in the current culture.
        Dim strBody As String = "ContamLink: " & txtVersion & appBitString & Environment.NewLine & dt.ToString
        MessageBox.Show(Me, strBody, strHeader, MessageBoxButton.OK, MessageBoxImage.Information)

    End Sub

    ''' <summary>
    ''' Opens ContamLink.htm from the folder that holds the entry assembly, through the shell's
    ''' default handler for that file type.
    ''' </summary>
    Private Sub HelpContents_MenuItem_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        'Show the help file
        Dim s As String = System.Reflection.Assembly.GetEntryAssembly().CodeBase
        Dim u As Uri = New Uri(s)
        Dim path As String = u.LocalPath
        Dim strDir As String = System.IO.Path.GetDirectoryName(path)
        strDir = strDir & "\\ContamLink.htm"
        Try
            If Not String.IsNullOrEmpty(strDir) Then
                ' Process.Start hands the path to the shell. A missing file or missing handler
                ' raises Win32Exception, which is caught below, and any other exception type
                ' propagates.
                System.Diagnostics.Process.Start(strDir)
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MessageBox.Show("The help file was not found.")
        End Try
    End Sub

    ''' <summary>
    ''' Handler for ApplicationCommands.Open. It calls OpenDatabase, which is separate from library
    ''' loading; libraries are opened only through the .lb0 browse button.
    ''' </summary>
    Private Sub FileOpenCommand_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.OpenDatabase()
    End Sub

    ''' <summary>
    ''' Ctrl+S runs SearchDB rather than a save. Saving the library is reachable only through the
    ''' save buttons.
    ''' </summary>
    Private Sub SearchCommand_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim wVM As ContamLinkWindowViewModel = CType(DataContext, ContamLinkWindowViewModel)
        wVM.SearchDB()
    End Sub
End Class
