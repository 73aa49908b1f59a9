' Keeps the choices a database-selection dialog edits for five databases: whether each is to be
' opened, its bare file name, and its full path. Every property stores into its private field and
' then raises a change notification through ViewModelBase, so bound controls refresh whenever a
' value is written. The dialog's browse handlers write the name, path and open flag for one
' database together. Construction marks only the first database as open. The NRC properties are
' backed by the MIBENIX fields and pair with OpenMIBENIX.
Imports ContamBase.nsViewModel
Imports ContamBase.nsRepository

Public Class DBSelectViewModel
    Inherits ViewModelBase

    ''' <summary>
    ''' Open flags, written only through the Open* properties; all start False except the one set in
    ''' the constructor.
    ''' </summary>
    Private Open_EPA As Boolean
    Private Open_MIBENIX As Boolean
    Private Open_CSS As Boolean
    Private Open_PartDep As Boolean
    Private Open_PartCeof As Boolean

    ''' <summary>
    ''' File name without folder, as produced by Path.GetFileName in the dialog; Nothing until the
    ''' user picks a file.
    ''' </summary>
    Private EPA_DB As String
    Private MIBENIX_DB As String
    Private CSS_DB As String
    Private PartDep_DB As String
    Private PartCoef_DB As String

    ''' <summary>
    ''' Full path of the picked file; the dialog also reuses it as the starting file name when
    ''' browsing again.
    ''' </summary>
    Private EPA_DBFullpath As String
    Private MIBENIX_DBFullpath As String
    Private CSS_DBFullpath As String
    Private PartDep_DBFullpath As String
    Private PartCoef_DBFullpath As String

    Public Sub New()
        ' Set through the property rather than the field, so the change notification fires for any
        ' listener that is already attached.
        OpenEPA = True
    End Sub

    Public Property OpenEPA As Boolean
        Get
            Return Open_EPA
        End Get
        Set(value As Boolean)
            Open_EPA = value
            ' The string must match the property name exactly; a mismatch leaves bound controls
            ' showing the old value. The event is raised even when the value is unchanged.
            MyBase.OnPropertyChanged("OpenEPA")
        End Set
    End Property

    Public Property OpenMIBENIX As Boolean
        Get
            Return Open_MIBENIX
        End Get
        Set(value As Boolean)
            Open_MIBENIX = value
            MyBase.OnPropertyChanged("OpenMIBENIX")
        End Set
    End Property

    Public Property OpenCSS As Boolean
        Get
            Return Open_CSS
        End Get
        Set(value As Boolean)
            Open_CSS = value
            MyBase.OnPropertyChanged("OpenCSS")
        End Set
    End Property

    Public Property OpenPartDep As Boolean
        Get
            Return Open_PartDep
        End Get
        Set(value As Boolean)
            Open_PartDep = value
            MyBase.OnPropertyChanged("OpenPartDep")
        End Set
    End Property

    Public Property OpenPartCoef As Boolean
        Get
            ' OpenPartCoef reads and writes the field named Open_PartCeof.
            Return Open_PartCeof
        End Get
        Set(value As Boolean)
            Open_PartCeof = value
            MyBase.OnPropertyChanged("OpenPartCoef")
        End Set
    End Property

    Public Property EPADB As String
        Get
            Return EPA_DB
        End Get
        Set(value As String)
            EPA_DB = value
            MyBase.OnPropertyChanged("EPADB")
        End Set
    End Property

    ''' <summary>
    ''' NRCDB reads and writes MIBENIX_DB, but it announces itself as "NRCDB".
    ''' </summary>
    Public Property NRCDB As String
        Get
            Return MIBENIX_DB
        End Get
        Set(value As String)
            MIBENIX_DB = value
            MyBase.OnPropertyChanged("NRCDB")
        End Set
    End Property

    Public Property CSSDB As String
        Get
            Return CSS_DB
        End Get
        Set(value As String)
            CSS_DB = value
            MyBase.OnPropertyChanged("CSSDB")
        End Set
    End Property

    Public Property PartDepDB As String
        Get
            Return PartDep_DB
        End Get
        Set(value As String)
            PartDep_DB = value
            MyBase.OnPropertyChanged("PartDepDB")
        End Set
    End Property

    Public Property PartCoefDB As String
        Get
            Return PartCoef_DB
        End Get
        Set(value As String)
            PartCoef_DB = value
            MyBase.OnPropertyChanged("PartCoefDB")
        End Set
    End Property

    Public Property EPADBFullpath As String
        Get
            Return EPA_DBFullpath
        End Get
        Set(value As String)
            EPA_DBFullpath = value
            MyBase.OnPropertyChanged("EPADBFullpath")
        End Set
    End Property

    ''' <summary>
    ''' NRCDBFullpath is stored in MIBENIX_DBFullpath.
    ''' </summary>
    Public Property NRCDBFullpath As String
        Get
            Return MIBENIX_DBFullpath
        End Get
        Set(value As String)
            MIBENIX_DBFullpath = value
            MyBase.OnPropertyChanged("NRCDBFullpath")
        End Set
    End Property

    Public Property CSSDBFullpath As String
        Get
            Return CSS_DBFullpath
        End Get
        Set(value As String)
            CSS_DBFullpath = value
            MyBase.OnPropertyChanged("CSSDBFullpath")
        End Set
    End Property

    Public Property PartDepDBFullpath As String
        Get
            Return PartDep_DBFullpath
        End Get
        Set(value As String)
            PartDep_DBFullpath = value
            MyBase.OnPropertyChanged("PartDepDBFullpath")
        End Set
    End Property

    Public Property PartCoefDBFullpath As String
        Get
            Return PartCoef_DBFullpath
        End Get
        Set(value As String)
            PartCoef_DBFullpath = value
            MyBase.OnPropertyChanged("PartCoefDBFullpath")
        End Set
    End Property

End Class
