'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EPA_Sources_of_Indoor_Air_EmissionsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class EPA_Sources_of_Indoor_Air_EmissionsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCategory As CategoryDataTable
    
    Private tableContaminant As ContaminantDataTable
    
    Private tableEquation As EquationDataTable
    
    Private tableETest As ETestDataTable
    
    Private tableMaterial As MaterialDataTable
    
    Private tableProperty As PropertyDataTable
    
    Private tableReference As ReferenceDataTable
    
    Private tableTestcond As TestcondDataTable
    
    Private tableTypes As TypesDataTable
    
    Private tableContaminant1 As Contaminant1DataTable
    
    Private relationEquationContaminant As Global.System.Data.DataRelation
    
    Private relationETestContaminant As Global.System.Data.DataRelation
    
    Private relationPropertyContaminant As Global.System.Data.DataRelation
    
    Private relationMaterialETest As Global.System.Data.DataRelation
    
    Private relationReferenceETest As Global.System.Data.DataRelation
    
    Private relationTestcondETest As Global.System.Data.DataRelation
    
    Private relationTypesMaterial As Global.System.Data.DataRelation
    
    Private relationCategoryTypes As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("Contaminant")) Is Nothing) Then
                MyBase.Tables.Add(New ContaminantDataTable(ds.Tables("Contaminant")))
            End If
            If (Not (ds.Tables("Equation")) Is Nothing) Then
                MyBase.Tables.Add(New EquationDataTable(ds.Tables("Equation")))
            End If
            If (Not (ds.Tables("ETest")) Is Nothing) Then
                MyBase.Tables.Add(New ETestDataTable(ds.Tables("ETest")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("Property")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyDataTable(ds.Tables("Property")))
            End If
            If (Not (ds.Tables("Reference")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceDataTable(ds.Tables("Reference")))
            End If
            If (Not (ds.Tables("Testcond")) Is Nothing) Then
                MyBase.Tables.Add(New TestcondDataTable(ds.Tables("Testcond")))
            End If
            If (Not (ds.Tables("Types")) Is Nothing) Then
                MyBase.Tables.Add(New TypesDataTable(ds.Tables("Types")))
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
    Public ReadOnly Property Category() As CategoryDataTable
        Get
            Return Me.tableCategory
        End Get
    End Property
    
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
    Public ReadOnly Property ETest() As ETestDataTable
        Get
            Return Me.tableETest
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
    Public ReadOnly Property _Property() As PropertyDataTable
        Get
            Return Me.tableProperty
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
    Public ReadOnly Property Testcond() As TestcondDataTable
        Get
            Return Me.tableTestcond
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Types() As TypesDataTable
        Get
            Return Me.tableTypes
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
        Dim cln As EPA_Sources_of_Indoor_Air_EmissionsDataSet = CType(MyBase.Clone,EPA_Sources_of_Indoor_Air_EmissionsDataSet)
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
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("Contaminant")) Is Nothing) Then
                MyBase.Tables.Add(New ContaminantDataTable(ds.Tables("Contaminant")))
            End If
            If (Not (ds.Tables("Equation")) Is Nothing) Then
                MyBase.Tables.Add(New EquationDataTable(ds.Tables("Equation")))
            End If
            If (Not (ds.Tables("ETest")) Is Nothing) Then
                MyBase.Tables.Add(New ETestDataTable(ds.Tables("ETest")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("Property")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyDataTable(ds.Tables("Property")))
            End If
            If (Not (ds.Tables("Reference")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceDataTable(ds.Tables("Reference")))
            End If
            If (Not (ds.Tables("Testcond")) Is Nothing) Then
                MyBase.Tables.Add(New TestcondDataTable(ds.Tables("Testcond")))
            End If
            If (Not (ds.Tables("Types")) Is Nothing) Then
                MyBase.Tables.Add(New TypesDataTable(ds.Tables("Types")))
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
        Me.tableCategory = CType(MyBase.Tables("Category"),CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategory) Is Nothing) Then
                Me.tableCategory.InitVars
            End If
        End If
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
        Me.tableMaterial = CType(MyBase.Tables("Material"),MaterialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaterial) Is Nothing) Then
                Me.tableMaterial.InitVars
            End If
        End If
        Me.tableProperty = CType(MyBase.Tables("Property"),PropertyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProperty) Is Nothing) Then
                Me.tableProperty.InitVars
            End If
        End If
        Me.tableReference = CType(MyBase.Tables("Reference"),ReferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReference) Is Nothing) Then
                Me.tableReference.InitVars
            End If
        End If
        Me.tableTestcond = CType(MyBase.Tables("Testcond"),TestcondDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestcond) Is Nothing) Then
                Me.tableTestcond.InitVars
            End If
        End If
        Me.tableTypes = CType(MyBase.Tables("Types"),TypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypes) Is Nothing) Then
                Me.tableTypes.InitVars
            End If
        End If
        Me.tableContaminant1 = CType(MyBase.Tables("Contaminant1"),Contaminant1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableContaminant1) Is Nothing) Then
                Me.tableContaminant1.InitVars
            End If
        End If
        Me.relationEquationContaminant = Me.Relations("EquationContaminant")
        Me.relationETestContaminant = Me.Relations("ETestContaminant")
        Me.relationPropertyContaminant = Me.Relations("PropertyContaminant")
        Me.relationMaterialETest = Me.Relations("MaterialETest")
        Me.relationReferenceETest = Me.Relations("ReferenceETest")
        Me.relationTestcondETest = Me.Relations("TestcondETest")
        Me.relationTypesMaterial = Me.Relations("TypesMaterial")
        Me.relationCategoryTypes = Me.Relations("CategoryTypes")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "EPA_Sources_of_Indoor_Air_EmissionsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EPA_Sources_of_Indoor_Air_EmissionsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCategory = New CategoryDataTable()
        MyBase.Tables.Add(Me.tableCategory)
        Me.tableContaminant = New ContaminantDataTable()
        MyBase.Tables.Add(Me.tableContaminant)
        Me.tableEquation = New EquationDataTable()
        MyBase.Tables.Add(Me.tableEquation)
        Me.tableETest = New ETestDataTable()
        MyBase.Tables.Add(Me.tableETest)
        Me.tableMaterial = New MaterialDataTable()
        MyBase.Tables.Add(Me.tableMaterial)
        Me.tableProperty = New PropertyDataTable()
        MyBase.Tables.Add(Me.tableProperty)
        Me.tableReference = New ReferenceDataTable()
        MyBase.Tables.Add(Me.tableReference)
        Me.tableTestcond = New TestcondDataTable()
        MyBase.Tables.Add(Me.tableTestcond)
        Me.tableTypes = New TypesDataTable()
        MyBase.Tables.Add(Me.tableTypes)
        Me.tableContaminant1 = New Contaminant1DataTable()
        MyBase.Tables.Add(Me.tableContaminant1)
        Me.relationEquationContaminant = New Global.System.Data.DataRelation("EquationContaminant", New Global.System.Data.DataColumn() {Me.tableEquation.Equation_IDColumn}, New Global.System.Data.DataColumn() {Me.tableContaminant.Model_IDColumn}, false)
        Me.Relations.Add(Me.relationEquationContaminant)
        Me.relationETestContaminant = New Global.System.Data.DataRelation("ETestContaminant", New Global.System.Data.DataColumn() {Me.tableETest.ETest_IDColumn}, New Global.System.Data.DataColumn() {Me.tableContaminant.ETest_IDColumn}, false)
        Me.Relations.Add(Me.relationETestContaminant)
        Me.relationPropertyContaminant = New Global.System.Data.DataRelation("PropertyContaminant", New Global.System.Data.DataColumn() {Me.tableProperty.Property_IDColumn}, New Global.System.Data.DataColumn() {Me.tableContaminant.Property_IDColumn}, false)
        Me.Relations.Add(Me.relationPropertyContaminant)
        Me.relationMaterialETest = New Global.System.Data.DataRelation("MaterialETest", New Global.System.Data.DataColumn() {Me.tableMaterial.MaterialType_IDColumn}, New Global.System.Data.DataColumn() {Me.tableETest.MaterialType_IDColumn}, false)
        Me.Relations.Add(Me.relationMaterialETest)
        Me.relationReferenceETest = New Global.System.Data.DataRelation("ReferenceETest", New Global.System.Data.DataColumn() {Me.tableReference.ReferenceIDColumn}, New Global.System.Data.DataColumn() {Me.tableETest.ReferenceIDColumn}, false)
        Me.Relations.Add(Me.relationReferenceETest)
        Me.relationTestcondETest = New Global.System.Data.DataRelation("TestcondETest", New Global.System.Data.DataColumn() {Me.tableTestcond.TestCond_IDColumn}, New Global.System.Data.DataColumn() {Me.tableETest.TestCond_IDColumn}, false)
        Me.Relations.Add(Me.relationTestcondETest)
        Me.relationTypesMaterial = New Global.System.Data.DataRelation("TypesMaterial", New Global.System.Data.DataColumn() {Me.tableTypes.TypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableMaterial.TypeIDColumn}, false)
        Me.Relations.Add(Me.relationTypesMaterial)
        Me.relationCategoryTypes = New Global.System.Data.DataRelation("CategoryTypes", New Global.System.Data.DataColumn() {Me.tableCategory.CategoryIDColumn}, New Global.System.Data.DataColumn() {Me.tableTypes.CatIDColumn}, false)
        Me.Relations.Add(Me.relationCategoryTypes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContaminant() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEquation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeETest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaterial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Property() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReference() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTestcond() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContaminant1() As Boolean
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
