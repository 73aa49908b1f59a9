Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Combustion_Source_StrengthDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAppliance_Specs As Appliance_SpecsDataTable
    
    Private tableCategory As CategoryDataTable
    
    Private tableContaminant_Properties As Contaminant_PropertiesDataTable
    
    Private tableEmission_Factors As Emission_FactorsDataTable
    
    Private tableEquation As EquationDataTable
    
    Private tableFacility_Specs As Facility_SpecsDataTable
    
    Private tableReference As ReferenceDataTable
    
    Private tableTest_Conditions As Test_ConditionsDataTable
    
    Private tableType As TypeDataTable
    
    Private tableEmission_Factors1 As Emission_Factors1DataTable
    
    Private relationFacility_SpecsAppliance_Specs As Global.System.Data.DataRelation
    
    Private relationTypeAppliance_Specs As Global.System.Data.DataRelation
    
    Private relationContam_PropertiesEmission_Factors As Global.System.Data.DataRelation
    
    Private relationEquationEmission_Factors As Global.System.Data.DataRelation
    
    Private relationTest_ConditionsEmission_Factors As Global.System.Data.DataRelation
    
    Private relationReferenceFacility_Specs As Global.System.Data.DataRelation
    
    Private relationAppliance_SpecsTest_Conditions As Global.System.Data.DataRelation
    
    Private relationCategoryType As Global.System.Data.DataRelation
    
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
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Appliance Specs")) Is Nothing) Then
                MyBase.Tables.Add(New Appliance_SpecsDataTable(ds.Tables("Appliance Specs")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("Contaminant Properties")) Is Nothing) Then
                MyBase.Tables.Add(New Contaminant_PropertiesDataTable(ds.Tables("Contaminant Properties")))
            End If
            If (Not (ds.Tables("Emission Factors")) Is Nothing) Then
                MyBase.Tables.Add(New Emission_FactorsDataTable(ds.Tables("Emission Factors")))
            End If
            If (Not (ds.Tables("Equation")) Is Nothing) Then
                MyBase.Tables.Add(New EquationDataTable(ds.Tables("Equation")))
            End If
            If (Not (ds.Tables("Facility Specs")) Is Nothing) Then
                MyBase.Tables.Add(New Facility_SpecsDataTable(ds.Tables("Facility Specs")))
            End If
            If (Not (ds.Tables("Reference")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceDataTable(ds.Tables("Reference")))
            End If
            If (Not (ds.Tables("Test Conditions")) Is Nothing) Then
                MyBase.Tables.Add(New Test_ConditionsDataTable(ds.Tables("Test Conditions")))
            End If
            If (Not (ds.Tables("Type")) Is Nothing) Then
                MyBase.Tables.Add(New TypeDataTable(ds.Tables("Type")))
            End If
            If (Not (ds.Tables("Emission Factors1")) Is Nothing) Then
                MyBase.Tables.Add(New Emission_Factors1DataTable(ds.Tables("Emission Factors1")))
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
    Public ReadOnly Property Appliance_Specs() As Appliance_SpecsDataTable
        Get
            Return Me.tableAppliance_Specs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Category() As CategoryDataTable
        Get
            Return Me.tableCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contaminant_Properties() As Contaminant_PropertiesDataTable
        Get
            Return Me.tableContaminant_Properties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Emission_Factors() As Emission_FactorsDataTable
        Get
            Return Me.tableEmission_Factors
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
    Public ReadOnly Property Facility_Specs() As Facility_SpecsDataTable
        Get
            Return Me.tableFacility_Specs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reference() As ReferenceDataTable
        Get
            Return Me.tableReference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Test_Conditions() As Test_ConditionsDataTable
        Get
            Return Me.tableTest_Conditions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Type() As TypeDataTable
        Get
            Return Me.tableType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Emission_Factors1() As Emission_Factors1DataTable
        Get
            Return Me.tableEmission_Factors1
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
        Dim cln As Combustion_Source_StrengthDataSet = CType(MyBase.Clone,Combustion_Source_StrengthDataSet)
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
            If (Not (ds.Tables("Appliance Specs")) Is Nothing) Then
                MyBase.Tables.Add(New Appliance_SpecsDataTable(ds.Tables("Appliance Specs")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("Contaminant Properties")) Is Nothing) Then
                MyBase.Tables.Add(New Contaminant_PropertiesDataTable(ds.Tables("Contaminant Properties")))
            End If
            If (Not (ds.Tables("Emission Factors")) Is Nothing) Then
                MyBase.Tables.Add(New Emission_FactorsDataTable(ds.Tables("Emission Factors")))
            End If
            If (Not (ds.Tables("Equation")) Is Nothing) Then
                MyBase.Tables.Add(New EquationDataTable(ds.Tables("Equation")))
            End If
            If (Not (ds.Tables("Facility Specs")) Is Nothing) Then
                MyBase.Tables.Add(New Facility_SpecsDataTable(ds.Tables("Facility Specs")))
            End If
            If (Not (ds.Tables("Reference")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceDataTable(ds.Tables("Reference")))
            End If
            If (Not (ds.Tables("Test Conditions")) Is Nothing) Then
                MyBase.Tables.Add(New Test_ConditionsDataTable(ds.Tables("Test Conditions")))
            End If
            If (Not (ds.Tables("Type")) Is Nothing) Then
                MyBase.Tables.Add(New TypeDataTable(ds.Tables("Type")))
            End If
            If (Not (ds.Tables("Emission Factors1")) Is Nothing) Then
                MyBase.Tables.Add(New Emission_Factors1DataTable(ds.Tables("Emission Factors1")))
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
        Me.tableAppliance_Specs = CType(MyBase.Tables("Appliance Specs"),Appliance_SpecsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppliance_Specs) Is Nothing) Then
                Me.tableAppliance_Specs.InitVars
            End If
        End If
        Me.tableCategory = CType(MyBase.Tables("Category"),CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategory) Is Nothing) Then
                Me.tableCategory.InitVars
            End If
        End If
        Me.tableContaminant_Properties = CType(MyBase.Tables("Contaminant Properties"),Contaminant_PropertiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContaminant_Properties) Is Nothing) Then
                Me.tableContaminant_Properties.InitVars
            End If
        End If
        Me.tableEmission_Factors = CType(MyBase.Tables("Emission Factors"),Emission_FactorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmission_Factors) Is Nothing) Then
                Me.tableEmission_Factors.InitVars
            End If
        End If
        Me.tableEquation = CType(MyBase.Tables("Equation"),EquationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquation) Is Nothing) Then
                Me.tableEquation.InitVars
            End If
        End If
        Me.tableFacility_Specs = CType(MyBase.Tables("Facility Specs"),Facility_SpecsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacility_Specs) Is Nothing) Then
                Me.tableFacility_Specs.InitVars
            End If
        End If
        Me.tableReference = CType(MyBase.Tables("Reference"),ReferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReference) Is Nothing) Then
                Me.tableReference.InitVars
            End If
        End If
        Me.tableTest_Conditions = CType(MyBase.Tables("Test Conditions"),Test_ConditionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTest_Conditions) Is Nothing) Then
                Me.tableTest_Conditions.InitVars
            End If
        End If
        Me.tableType = CType(MyBase.Tables("Type"),TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableType) Is Nothing) Then
                Me.tableType.InitVars
            End If
        End If
        Me.tableEmission_Factors1 = CType(MyBase.Tables("Emission Factors1"),Emission_Factors1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmission_Factors1) Is Nothing) Then
                Me.tableEmission_Factors1.InitVars
            End If
        End If
        Me.relationFacility_SpecsAppliance_Specs = Me.Relations("Facility SpecsAppliance Specs")
        Me.relationTypeAppliance_Specs = Me.Relations("TypeAppliance Specs")
        Me.relationContam_PropertiesEmission_Factors = Me.Relations("Contam PropertiesEmission Factors")
        Me.relationEquationEmission_Factors = Me.Relations("EquationEmission Factors")
        Me.relationTest_ConditionsEmission_Factors = Me.Relations("Test ConditionsEmission Factors")
        Me.relationReferenceFacility_Specs = Me.Relations("ReferenceFacility Specs")
        Me.relationAppliance_SpecsTest_Conditions = Me.Relations("Appliance SpecsTest Conditions")
        Me.relationCategoryType = Me.Relations("CategoryType")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Combustion_Source_StrengthDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Combustion_Source_StrengthDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAppliance_Specs = New Appliance_SpecsDataTable()
        MyBase.Tables.Add(Me.tableAppliance_Specs)
        Me.tableCategory = New CategoryDataTable()
        MyBase.Tables.Add(Me.tableCategory)
        Me.tableContaminant_Properties = New Contaminant_PropertiesDataTable()
        MyBase.Tables.Add(Me.tableContaminant_Properties)
        Me.tableEmission_Factors = New Emission_FactorsDataTable()
        MyBase.Tables.Add(Me.tableEmission_Factors)
        Me.tableEquation = New EquationDataTable()
        MyBase.Tables.Add(Me.tableEquation)
        Me.tableFacility_Specs = New Facility_SpecsDataTable()
        MyBase.Tables.Add(Me.tableFacility_Specs)
        Me.tableReference = New ReferenceDataTable()
        MyBase.Tables.Add(Me.tableReference)
        Me.tableTest_Conditions = New Test_ConditionsDataTable()
        MyBase.Tables.Add(Me.tableTest_Conditions)
        Me.tableType = New TypeDataTable()
        MyBase.Tables.Add(Me.tableType)
        Me.tableEmission_Factors1 = New Emission_Factors1DataTable()
        MyBase.Tables.Add(Me.tableEmission_Factors1)
        Me.relationFacility_SpecsAppliance_Specs = New Global.System.Data.DataRelation("Facility SpecsAppliance Specs", New Global.System.Data.DataColumn() {Me.tableFacility_Specs.Fac_IDColumn}, New Global.System.Data.DataColumn() {Me.tableAppliance_Specs.Fac_IDColumn}, false)
        Me.Relations.Add(Me.relationFacility_SpecsAppliance_Specs)
        Me.relationTypeAppliance_Specs = New Global.System.Data.DataRelation("TypeAppliance Specs", New Global.System.Data.DataColumn() {Me.tableType.Type_IDColumn}, New Global.System.Data.DataColumn() {Me.tableAppliance_Specs.Type_IDColumn}, false)
        Me.Relations.Add(Me.relationTypeAppliance_Specs)
        Me.relationContam_PropertiesEmission_Factors = New Global.System.Data.DataRelation("Contam PropertiesEmission Factors", New Global.System.Data.DataColumn() {Me.tableContaminant_Properties.Prop_IDColumn}, New Global.System.Data.DataColumn() {Me.tableEmission_Factors.Prop_IDColumn}, false)
        Me.Relations.Add(Me.relationContam_PropertiesEmission_Factors)
        Me.relationEquationEmission_Factors = New Global.System.Data.DataRelation("EquationEmission Factors", New Global.System.Data.DataColumn() {Me.tableEquation.Equ_IDColumn}, New Global.System.Data.DataColumn() {Me.tableEmission_Factors.Equ_IDColumn}, false)
        Me.Relations.Add(Me.relationEquationEmission_Factors)
        Me.relationTest_ConditionsEmission_Factors = New Global.System.Data.DataRelation("Test ConditionsEmission Factors", New Global.System.Data.DataColumn() {Me.tableTest_Conditions.Testcond_IDColumn}, New Global.System.Data.DataColumn() {Me.tableEmission_Factors.Testcond_IDColumn}, false)
        Me.Relations.Add(Me.relationTest_ConditionsEmission_Factors)
        Me.relationReferenceFacility_Specs = New Global.System.Data.DataRelation("ReferenceFacility Specs", New Global.System.Data.DataColumn() {Me.tableReference.Ref_IDColumn}, New Global.System.Data.DataColumn() {Me.tableFacility_Specs.Reference_IDColumn}, false)
        Me.Relations.Add(Me.relationReferenceFacility_Specs)
        Me.relationAppliance_SpecsTest_Conditions = New Global.System.Data.DataRelation("Appliance SpecsTest Conditions", New Global.System.Data.DataColumn() {Me.tableAppliance_Specs.App_IDColumn}, New Global.System.Data.DataColumn() {Me.tableTest_Conditions.App_IDColumn}, false)
        Me.Relations.Add(Me.relationAppliance_SpecsTest_Conditions)
        Me.relationCategoryType = New Global.System.Data.DataRelation("CategoryType", New Global.System.Data.DataColumn() {Me.tableCategory.Cat_IDColumn}, New Global.System.Data.DataColumn() {Me.tableType.Cat_IDColumn}, false)
        Me.Relations.Add(Me.relationCategoryType)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAppliance_Specs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContaminant_Properties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmission_Factors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEquation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFacility_Specs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReference() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTest_Conditions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmission_Factors1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
