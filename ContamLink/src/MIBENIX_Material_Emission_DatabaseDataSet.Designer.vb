'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MIBENIX_Material_Emission_DatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MIBENIX_Material_Emission_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableContaminant As ContaminantDataTable
    
    Private tableEquation As EquationDataTable
    
    Private tableETest As ETestDataTable
    
    Private tableLitrature As LitratureDataTable
    
    Private tableMaterial As MaterialDataTable
    
    Private tableMCategory As MCategoryDataTable
    
    Private tableMFDivision As MFDivisionDataTable
    
    Private tableMFSubdiv As MFSubdivDataTable
    
    Private tableMSubcat As MSubcatDataTable
    
    Private tableProperty As PropertyDataTable
    
    Private tableRawdata As RawdataDataTable
    
    Private tableTestcond As TestcondDataTable
    
    Private tableTestRec As TestRecDataTable
    
    Private tableUniformat As UniformatDataTable
    
    Private tablewetordry As wetordryDataTable
    
    Private tableContaminant1 As Contaminant1DataTable
    
    Private _relation_4EDF081A_1A6D_404E_9F40_63A365246A13_ As Global.System.Data.DataRelation
    
    Private _relation_7D3B44C6_5CF7_4B7B_A3A1_66EDCDEF697D_ As Global.System.Data.DataRelation
    
    Private _relation_AE83C166_9998_481A_8C7D_AA8DB265A3B1_ As Global.System.Data.DataRelation
    
    Private _relation_3944264F_927B_49CD_831F_7F3A6AA4460A_ As Global.System.Data.DataRelation
    
    Private _relation_8577A6CF_74E5_4F33_B9DB_D13AE0F889DB_ As Global.System.Data.DataRelation
    
    Private _relation_A74D25B4_BFED_4740_BA10_B25F5278F48D_ As Global.System.Data.DataRelation
    
    Private _relation_B2F25EA3_92EC_4A7B_986E_809C19CBDCF7_ As Global.System.Data.DataRelation
    
    Private _relation_B6F23963_4302_4C33_B7A9_7FFF973E3739_ As Global.System.Data.DataRelation
    
    Private _relation_EA8C9C4C_A1A0_4BF5_A350_98E8A87BF193_ As Global.System.Data.DataRelation
    
    Private _relation_EB04AD77_E31D_4CFE_8208_383575AB783B_ As Global.System.Data.DataRelation
    
    Private _relation_950F1A98_8872_4AEB_B5F5_C9D75097A679_ As Global.System.Data.DataRelation
    
    Private _relation_D89B05F0_2524_4483_BB59_82483CD7A9D2_ As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Contaminant")) Is Nothing) Then
                MyBase.Tables.Add(New ContaminantDataTable(ds.Tables("Contaminant")))
            End If
            If (Not (ds.Tables("Equation")) Is Nothing) Then
                MyBase.Tables.Add(New EquationDataTable(ds.Tables("Equation")))
            End If
            If (Not (ds.Tables("ETest")) Is Nothing) Then
                MyBase.Tables.Add(New ETestDataTable(ds.Tables("ETest")))
            End If
            If (Not (ds.Tables("Litrature")) Is Nothing) Then
                MyBase.Tables.Add(New LitratureDataTable(ds.Tables("Litrature")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("MCategory")) Is Nothing) Then
                MyBase.Tables.Add(New MCategoryDataTable(ds.Tables("MCategory")))
            End If
            If (Not (ds.Tables("MFDivision")) Is Nothing) Then
                MyBase.Tables.Add(New MFDivisionDataTable(ds.Tables("MFDivision")))
            End If
            If (Not (ds.Tables("MFSubdiv")) Is Nothing) Then
                MyBase.Tables.Add(New MFSubdivDataTable(ds.Tables("MFSubdiv")))
            End If
            If (Not (ds.Tables("MSubcat")) Is Nothing) Then
                MyBase.Tables.Add(New MSubcatDataTable(ds.Tables("MSubcat")))
            End If
            If (Not (ds.Tables("Property")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyDataTable(ds.Tables("Property")))
            End If
            If (Not (ds.Tables("Rawdata")) Is Nothing) Then
                MyBase.Tables.Add(New RawdataDataTable(ds.Tables("Rawdata")))
            End If
            If (Not (ds.Tables("Testcond")) Is Nothing) Then
                MyBase.Tables.Add(New TestcondDataTable(ds.Tables("Testcond")))
            End If
            If (Not (ds.Tables("TestRec")) Is Nothing) Then
                MyBase.Tables.Add(New TestRecDataTable(ds.Tables("TestRec")))
            End If
            If (Not (ds.Tables("Uniformat")) Is Nothing) Then
                MyBase.Tables.Add(New UniformatDataTable(ds.Tables("Uniformat")))
            End If
            If (Not (ds.Tables("wetordry")) Is Nothing) Then
                MyBase.Tables.Add(New wetordryDataTable(ds.Tables("wetordry")))
            End If
            If (Not (ds.Tables("Contaminant1")) Is Nothing) Then
                MyBase.Tables.Add(New Contaminant1DataTable(ds.Tables("Contaminant1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contaminant() As ContaminantDataTable
        Get
            Return Me.tableContaminant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Equation() As EquationDataTable
        Get
            Return Me.tableEquation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property [ETest]() As ETestDataTable
        Get
            Return Me.tableETest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Litrature() As LitratureDataTable
        Get
            Return Me.tableLitrature
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Material() As MaterialDataTable
        Get
            Return Me.tableMaterial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MCategory() As MCategoryDataTable
        Get
            Return Me.tableMCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MFDivision() As MFDivisionDataTable
        Get
            Return Me.tableMFDivision
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MFSubdiv() As MFSubdivDataTable
        Get
            Return Me.tableMFSubdiv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSubcat() As MSubcatDataTable
        Get
            Return Me.tableMSubcat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Property() As PropertyDataTable
        Get
            Return Me.tableProperty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rawdata() As RawdataDataTable
        Get
            Return Me.tableRawdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Testcond() As TestcondDataTable
        Get
            Return Me.tableTestcond
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestRec() As TestRecDataTable
        Get
            Return Me.tableTestRec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Uniformat() As UniformatDataTable
        Get
            Return Me.tableUniformat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property wetordry() As wetordryDataTable
        Get
            Return Me.tablewetordry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contaminant1() As Contaminant1DataTable
        Get
            Return Me.tableContaminant1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MIBENIX_Material_Emission_DatabaseDataSet = CType(MyBase.Clone,MIBENIX_Material_Emission_DatabaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Contaminant")) Is Nothing) Then
                MyBase.Tables.Add(New ContaminantDataTable(ds.Tables("Contaminant")))
            End If
            If (Not (ds.Tables("Equation")) Is Nothing) Then
                MyBase.Tables.Add(New EquationDataTable(ds.Tables("Equation")))
            End If
            If (Not (ds.Tables("ETest")) Is Nothing) Then
                MyBase.Tables.Add(New ETestDataTable(ds.Tables("ETest")))
            End If
            If (Not (ds.Tables("Litrature")) Is Nothing) Then
                MyBase.Tables.Add(New LitratureDataTable(ds.Tables("Litrature")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("MCategory")) Is Nothing) Then
                MyBase.Tables.Add(New MCategoryDataTable(ds.Tables("MCategory")))
            End If
            If (Not (ds.Tables("MFDivision")) Is Nothing) Then
                MyBase.Tables.Add(New MFDivisionDataTable(ds.Tables("MFDivision")))
            End If
            If (Not (ds.Tables("MFSubdiv")) Is Nothing) Then
                MyBase.Tables.Add(New MFSubdivDataTable(ds.Tables("MFSubdiv")))
            End If
            If (Not (ds.Tables("MSubcat")) Is Nothing) Then
                MyBase.Tables.Add(New MSubcatDataTable(ds.Tables("MSubcat")))
            End If
            If (Not (ds.Tables("Property")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyDataTable(ds.Tables("Property")))
            End If
            If (Not (ds.Tables("Rawdata")) Is Nothing) Then
                MyBase.Tables.Add(New RawdataDataTable(ds.Tables("Rawdata")))
            End If
            If (Not (ds.Tables("Testcond")) Is Nothing) Then
                MyBase.Tables.Add(New TestcondDataTable(ds.Tables("Testcond")))
            End If
            If (Not (ds.Tables("TestRec")) Is Nothing) Then
                MyBase.Tables.Add(New TestRecDataTable(ds.Tables("TestRec")))
            End If
            If (Not (ds.Tables("Uniformat")) Is Nothing) Then
                MyBase.Tables.Add(New UniformatDataTable(ds.Tables("Uniformat")))
            End If
            If (Not (ds.Tables("wetordry")) Is Nothing) Then
                MyBase.Tables.Add(New wetordryDataTable(ds.Tables("wetordry")))
            End If
            If (Not (ds.Tables("Contaminant1")) Is Nothing) Then
                MyBase.Tables.Add(New Contaminant1DataTable(ds.Tables("Contaminant1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableContaminant = CType(MyBase.Tables("Contaminant"),ContaminantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContaminant) Is Nothing) Then
                Me.tableContaminant.InitVars
            End If
        End If
        Me.tableEquation = CType(MyBase.Tables("Equation"),EquationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquation) Is Nothing) Then
                Me.tableEquation.InitVars
            End If
        End If
        Me.tableETest = CType(MyBase.Tables("ETest"),ETestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableETest) Is Nothing) Then
                Me.tableETest.InitVars
            End If
        End If
        Me.tableLitrature = CType(MyBase.Tables("Litrature"),LitratureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLitrature) Is Nothing) Then
                Me.tableLitrature.InitVars
            End If
        End If
        Me.tableMaterial = CType(MyBase.Tables("Material"),MaterialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaterial) Is Nothing) Then
                Me.tableMaterial.InitVars
            End If
        End If
        Me.tableMCategory = CType(MyBase.Tables("MCategory"),MCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMCategory) Is Nothing) Then
                Me.tableMCategory.InitVars
            End If
        End If
        Me.tableMFDivision = CType(MyBase.Tables("MFDivision"),MFDivisionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMFDivision) Is Nothing) Then
                Me.tableMFDivision.InitVars
            End If
        End If
        Me.tableMFSubdiv = CType(MyBase.Tables("MFSubdiv"),MFSubdivDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMFSubdiv) Is Nothing) Then
                Me.tableMFSubdiv.InitVars
            End If
        End If
        Me.tableMSubcat = CType(MyBase.Tables("MSubcat"),MSubcatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSubcat) Is Nothing) Then
                Me.tableMSubcat.InitVars
            End If
        End If
        Me.tableProperty = CType(MyBase.Tables("Property"),PropertyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProperty) Is Nothing) Then
                Me.tableProperty.InitVars
            End If
        End If
        Me.tableRawdata = CType(MyBase.Tables("Rawdata"),RawdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRawdata) Is Nothing) Then
                Me.tableRawdata.InitVars
            End If
        End If
        Me.tableTestcond = CType(MyBase.Tables("Testcond"),TestcondDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestcond) Is Nothing) Then
                Me.tableTestcond.InitVars
            End If
        End If
        Me.tableTestRec = CType(MyBase.Tables("TestRec"),TestRecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestRec) Is Nothing) Then
                Me.tableTestRec.InitVars
            End If
        End If
        Me.tableUniformat = CType(MyBase.Tables("Uniformat"),UniformatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUniformat) Is Nothing) Then
                Me.tableUniformat.InitVars
            End If
        End If
        Me.tablewetordry = CType(MyBase.Tables("wetordry"),wetordryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewetordry) Is Nothing) Then
                Me.tablewetordry.InitVars
            End If
        End If
        Me.tableContaminant1 = CType(MyBase.Tables("Contaminant1"),Contaminant1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableContaminant1) Is Nothing) Then
                Me.tableContaminant1.InitVars
            End If
        End If
        Me._relation_4EDF081A_1A6D_404E_9F40_63A365246A13_ = Me.Relations("{4EDF081A-1A6D-404E-9F40-63A365246A13}")
        Me._relation_7D3B44C6_5CF7_4B7B_A3A1_66EDCDEF697D_ = Me.Relations("{7D3B44C6-5CF7-4B7B-A3A1-66EDCDEF697D}")
        Me._relation_AE83C166_9998_481A_8C7D_AA8DB265A3B1_ = Me.Relations("{AE83C166-9998-481A-8C7D-AA8DB265A3B1}")
        Me._relation_3944264F_927B_49CD_831F_7F3A6AA4460A_ = Me.Relations("{3944264F-927B-49CD-831F-7F3A6AA4460A}")
        Me._relation_8577A6CF_74E5_4F33_B9DB_D13AE0F889DB_ = Me.Relations("{8577A6CF-74E5-4F33-B9DB-D13AE0F889DB}")
        Me._relation_A74D25B4_BFED_4740_BA10_B25F5278F48D_ = Me.Relations("{A74D25B4-BFED-4740-BA10-B25F5278F48D}")
        Me._relation_B2F25EA3_92EC_4A7B_986E_809C19CBDCF7_ = Me.Relations("{B2F25EA3-92EC-4A7B-986E-809C19CBDCF7}")
        Me._relation_B6F23963_4302_4C33_B7A9_7FFF973E3739_ = Me.Relations("{B6F23963-4302-4C33-B7A9-7FFF973E3739}")
        Me._relation_EA8C9C4C_A1A0_4BF5_A350_98E8A87BF193_ = Me.Relations("{EA8C9C4C-A1A0-4BF5-A350-98E8A87BF193}")
        Me._relation_EB04AD77_E31D_4CFE_8208_383575AB783B_ = Me.Relations("{EB04AD77-E31D-4CFE-8208-383575AB783B}")
        Me._relation_950F1A98_8872_4AEB_B5F5_C9D75097A679_ = Me.Relations("{950F1A98-8872-4AEB-B5F5-C9D75097A679}")
        Me._relation_D89B05F0_2524_4483_BB59_82483CD7A9D2_ = Me.Relations("{D89B05F0-2524-4483-BB59-82483CD7A9D2}")
    End Sub
    
End Class
