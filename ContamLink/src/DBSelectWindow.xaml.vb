' Modal dialog in which the user picks an Access .mdb file for each of five databases. Each browse
' handler opens a file dialog seeded with the current full path. On confirmation it writes the
' file name, full path and open flag into the DBSelectViewModel held in DataContext. OK and Cancel
' set DialogResult, which ShowDialog hands back to the caller. The shadowed members expose
' DataContext, Owner and ShowDialog through IViewVB, so callers work through the interface with
' Object-typed values.
Imports ContamBase.nsView
Imports ContamBase.nsViewModel
Imports ContamBase.nsUtility
Imports ContamBase.nsRepository
Imports Microsoft.Win32
Imports System.IO
Imports System.Windows

Public Class DBSelectWindow
    Implements IViewVB

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shadows hides the WPF member and re-exposes it as the interface member, reading and writing
    ''' the same underlying value.
    ''' </summary>
    Public Shadows Property DataContext As Object Implements IViewVB.DataContext
        Get
            Return MyBase.DataContext
        End Get
        Set(value As Object)
            MyBase.DataContext = value
        End Set
    End Property

    Public Shadows Function ShowDialog() As Boolean? Implements IViewVB.ShowDialog
        Return MyBase.ShowDialog()
    End Function

    Public Shadows Property Owner As Object Implements IViewVB.Owner
        Get
            Return MyBase.Owner
        End Get
        Set(value As Object)
            MyBase.Owner = value
        End Set
    End Property

    ''' <summary>
    ''' The NRC button fills the NRC name and path and sets OpenMIBENIX.
    ''' </summary>
    Private Sub NRCDB_Button_Click(sender As Object, e As RoutedEventArgs)
        Dim dbox As New OpenFileDialog()
        ' DataContext must already hold a DBSelectViewModel. The Object value is converted at run
        ' time and dereferenced on the lines below.
        Dim vm As DBSelectViewModel = DataContext

        dbox.Filter = "Access Databases (*.mdb) | *.mdb"
        dbox.Title = "Select the database to open."
        dbox.FilterIndex = 0
        ' On a first browse the path is Nothing and the dialog starts with an empty name. After
        ' that it starts on the previously picked file.
        dbox.FileName = vm.NRCDBFullpath

        ' ShowDialog returns Boolean?; a False or Nothing result skips the block, leaving the view
        ' model untouched.
        If dbox.ShowDialog Then
            ' A pick such as C:\data\sample.mdb stores "sample.mdb" here and the whole path on the
            ' next line.
            vm.NRCDB = IO.Path.GetFileName(dbox.FileName)
            vm.NRCDBFullpath = dbox.FileName
            ' Picking a file also marks that database for opening, even if the flag had been
            ' turned off.
            vm.OpenMIBENIX = True

        End If
    End Sub

    Private Sub EPADB_Button_Click(sender As Object, e As RoutedEventArgs)
        Dim dbox As New OpenFileDialog()
        Dim vm As DBSelectViewModel = DataContext

        dbox.Filter = "Access Databases (*.mdb) | *.mdb"
        dbox.Title = "Select the database to open."
        dbox.FilterIndex = 0
        dbox.FileName = vm.EPADBFullpath

        If dbox.ShowDialog Then
            vm.EPADB = IO.Path.GetFileName(dbox.FileName)
            vm.EPADBFullpath = dbox.FileName
            vm.OpenEPA = True
        End If
    End Sub

    Private Sub CSSDB_Button_Click(sender As Object, e As RoutedEventArgs)
        Dim dbox As New OpenFileDialog()
        Dim vm As DBSelectViewModel = DataContext

        dbox.Filter = "Access Databases (*.mdb) | *.mdb"
        dbox.Title = "Select the database to open."
        dbox.FilterIndex = 0
        dbox.FileName = vm.CSSDBFullpath

        If dbox.ShowDialog Then
            vm.CSSDB = IO.Path.GetFileName(dbox.FileName)
            vm.CSSDBFullpath = dbox.FileName
            vm.OpenCSS = True
        End If
    End Sub

    Private Sub PartDepDB_Button_Click(sender As Object, e As RoutedEventArgs)
        Dim dbox As New OpenFileDialog()
        Dim vm As DBSelectViewModel = DataContext

        dbox.Filter = "Access Databases (*.mdb) | *.mdb"
        dbox.Title = "Select the database to open."
        dbox.FilterIndex = 0
        dbox.FileName = vm.PartDepDBFullpath

        If dbox.ShowDialog Then
            vm.PartDepDB = IO.Path.GetFileName(dbox.FileName)
            vm.PartDepDBFullpath = dbox.FileName
            vm.OpenPartDep = True
        End If
    End Sub


    Private Sub PartCoefDB_Button_Click(sender As Object, e As RoutedEventArgs)
        Dim dbox As New OpenFileDialog()
        Dim vm As DBSelectViewModel = DataContext

        dbox.Filter = "Access Databases (*.mdb) | *.mdb"
        dbox.Title = "Select the database to open."
        dbox.FilterIndex = 0
        dbox.FileName = vm.PartCoefDBFullpath

        If dbox.ShowDialog Then
            vm.PartCoefDB = IO.Path.GetFileName(dbox.FileName)
            vm.PartCoefDBFullpath = dbox.FileName
            vm.OpenPartCoef = True
        End If
    End Sub


    Private Sub OKButton_Click(sender As Object, e As RoutedEventArgs)
        ' ShowDialog returns True to the caller, which then reads the selections from the view
        ' model.
        DialogResult = True
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As RoutedEventArgs)
        ' Files picked before Cancel remain written in the view model. Only the False result tells
        ' the caller to ignore them.
        DialogResult = False
        Me.Close()
    End Sub
End Class
