<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase
    
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
    
    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            Return defaultInstance
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=""F:\My Projects\Other\testcases\Co"& _ 
        "ntamLink\On the Web\Partition Coefficients.mdb""")>  _
    Public ReadOnly Property Partition_CoefficientsConnectionString() As String
        Get
            Return CType(Me("Partition_CoefficientsConnectionString"),String)
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=""F:\My Projects\Other\testcases\Co"& _ 
        "ntamLink\On the Web\Particle Deposition.mdb""")>  _
    Public ReadOnly Property Particle_DepositionConnectionString() As String
        Get
            Return CType(Me("Particle_DepositionConnectionString"),String)
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=""F:\My Projects\Other\testcases\Co"& _ 
        "ntamLink\On the Web\MIBENIX Material Emission Database.mdb"";Jet OLEDB:Database Passw"& _ 
        "ord=YOUR_DATABASE_PASSWORD")>  _
    Public ReadOnly Property MIBENIX_Material_Emission_DatabaseConnectionString() As String
        Get
            Return CType(Me("MIBENIX_Material_Emission_DatabaseConnectionString"),String)
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=""F:\My Projects\Other\testcases\Co"& _ 
        "ntamLink\On the Web\EPA Sources of Indoor Air Emissions.mdb""")>  _
    Public ReadOnly Property EPA_Sources_of_Indoor_Air_EmissionsConnectionString() As String
        Get
            Return CType(Me("EPA_Sources_of_Indoor_Air_EmissionsConnectionString"),String)
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=""F:\My Projects\Other\testcases\Co"& _ 
        "ntamLink\On the Web\Combustion Source Strength.mdb""")>  _
    Public ReadOnly Property Combustion_Source_StrengthConnectionString() As String
        Get
            Return CType(Me("Combustion_Source_StrengthConnectionString"),String)
        End Get
    End Property
End Class

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.ContamLink.MySettings
            Get
                Return Global.ContamLink.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
