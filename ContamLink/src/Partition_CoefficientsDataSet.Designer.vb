'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Partition_CoefficientsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Partition_CoefficientsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableChemical As ChemicalDataTable
    
    Private tableMaterial As MaterialDataTable
    
    Private tableMaterial_Type As Material_TypeDataTable
    
    Private tablePartition_Coefficient As Partition_CoefficientDataTable
    
    Private tableReference As ReferenceDataTable
    
    Private tableTest_Conditions As Test_ConditionsDataTable
    
    Private tableTest_Facility As Test_FacilityDataTable
    
    Private tablePartition_Coefficient1 As Partition_Coefficient1DataTable
    
    Private relationMaterial_TypeMaterial As Global.System.Data.DataRelation
    
    Private relationChemicalPartition_Coefficient As Global.System.Data.DataRelation
    
    Private relationMaterialPartition_Coefficient As Global.System.Data.DataRelation
    
    Private relationTest_ConditionsPartition_Coefficient As Global.System.Data.DataRelation
    
    Private relationTest_FacilityTest_Conditions As Global.System.Data.DataRelation
    
    Private relationReferenceTest_Facility As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Chemical")) Is Nothing) Then
                MyBase.Tables.Add(New ChemicalDataTable(ds.Tables("Chemical")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("Material Type")) Is Nothing) Then
                MyBase.Tables.Add(New Material_TypeDataTable(ds.Tables("Material Type")))
            End If
            If (Not (ds.Tables("Partition Coefficient")) Is Nothing) Then
                MyBase.Tables.Add(New Partition_CoefficientDataTable(ds.Tables("Partition Coefficient")))
            End If
            If (Not (ds.Tables("Reference")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceDataTable(ds.Tables("Reference")))
            End If
            If (Not (ds.Tables("Test Conditions")) Is Nothing) Then
                MyBase.Tables.Add(New Test_ConditionsDataTable(ds.Tables("Test Conditions")))
            End If
            If (Not (ds.Tables("Test Facility")) Is Nothing) Then
                MyBase.Tables.Add(New Test_FacilityDataTable(ds.Tables("Test Facility")))
            End If
            If (Not (ds.Tables("Partition Coefficient1")) Is Nothing) Then
                MyBase.Tables.Add(New Partition_Coefficient1DataTable(ds.Tables("Partition Coefficient1")))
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
    Public ReadOnly Property Chemical() As ChemicalDataTable
        Get
            Return Me.tableChemical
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
    Public ReadOnly Property Material_Type() As Material_TypeDataTable
        Get
            Return Me.tableMaterial_Type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Partition_Coefficient() As Partition_CoefficientDataTable
        Get
            Return Me.tablePartition_Coefficient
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
    Public ReadOnly Property Test_Facility() As Test_FacilityDataTable
        Get
            Return Me.tableTest_Facility
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Partition_Coefficient1() As Partition_Coefficient1DataTable
        Get
            Return Me.tablePartition_Coefficient1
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
        Dim cln As Partition_CoefficientsDataSet = CType(MyBase.Clone,Partition_CoefficientsDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Chemical")) Is Nothing) Then
                MyBase.Tables.Add(New ChemicalDataTable(ds.Tables("Chemical")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("Material Type")) Is Nothing) Then
                MyBase.Tables.Add(New Material_TypeDataTable(ds.Tables("Material Type")))
            End If
            If (Not (ds.Tables("Partition Coefficient")) Is Nothing) Then
                MyBase.Tables.Add(New Partition_CoefficientDataTable(ds.Tables("Partition Coefficient")))
            End If
            If (Not (ds.Tables("Reference")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceDataTable(ds.Tables("Reference")))
            End If
            If (Not (ds.Tables("Test Conditions")) Is Nothing) Then
                MyBase.Tables.Add(New Test_ConditionsDataTable(ds.Tables("Test Conditions")))
            End If
            If (Not (ds.Tables("Test Facility")) Is Nothing) Then
                MyBase.Tables.Add(New Test_FacilityDataTable(ds.Tables("Test Facility")))
            End If
            If (Not (ds.Tables("Partition Coefficient1")) Is Nothing) Then
                MyBase.Tables.Add(New Partition_Coefficient1DataTable(ds.Tables("Partition Coefficient1")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableChemical = CType(MyBase.Tables("Chemical"),ChemicalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChemical) Is Nothing) Then
                Me.tableChemical.InitVars
            End If
        End If
        Me.tableMaterial = CType(MyBase.Tables("Material"),MaterialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaterial) Is Nothing) Then
                Me.tableMaterial.InitVars
            End If
        End If
        Me.tableMaterial_Type = CType(MyBase.Tables("Material Type"),Material_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaterial_Type) Is Nothing) Then
                Me.tableMaterial_Type.InitVars
            End If
        End If
        Me.tablePartition_Coefficient = CType(MyBase.Tables("Partition Coefficient"),Partition_CoefficientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartition_Coefficient) Is Nothing) Then
                Me.tablePartition_Coefficient.InitVars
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
        Me.tableTest_Facility = CType(MyBase.Tables("Test Facility"),Test_FacilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTest_Facility) Is Nothing) Then
                Me.tableTest_Facility.InitVars
            End If
        End If
        Me.tablePartition_Coefficient1 = CType(MyBase.Tables("Partition Coefficient1"),Partition_Coefficient1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartition_Coefficient1) Is Nothing) Then
                Me.tablePartition_Coefficient1.InitVars
            End If
        End If
        Me.relationMaterial_TypeMaterial = Me.Relations("Material TypeMaterial")
        Me.relationChemicalPartition_Coefficient = Me.Relations("ChemicalPartition Coefficient")
        Me.relationMaterialPartition_Coefficient = Me.Relations("MaterialPartition Coefficient")
        Me.relationTest_ConditionsPartition_Coefficient = Me.Relations("Test ConditionsPartition Coefficient")
        Me.relationTest_FacilityTest_Conditions = Me.Relations("Test FacilityTest Conditions")
        Me.relationReferenceTest_Facility = Me.Relations("ReferenceTest Facility")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Partition_CoefficientsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Partition_CoefficientsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableChemical = New ChemicalDataTable
        MyBase.Tables.Add(Me.tableChemical)
        Me.tableMaterial = New MaterialDataTable
        MyBase.Tables.Add(Me.tableMaterial)
        Me.tableMaterial_Type = New Material_TypeDataTable
        MyBase.Tables.Add(Me.tableMaterial_Type)
        Me.tablePartition_Coefficient = New Partition_CoefficientDataTable
        MyBase.Tables.Add(Me.tablePartition_Coefficient)
        Me.tableReference = New ReferenceDataTable
        MyBase.Tables.Add(Me.tableReference)
        Me.tableTest_Conditions = New Test_ConditionsDataTable
        MyBase.Tables.Add(Me.tableTest_Conditions)
        Me.tableTest_Facility = New Test_FacilityDataTable
        MyBase.Tables.Add(Me.tableTest_Facility)
        Me.tablePartition_Coefficient1 = New Partition_Coefficient1DataTable
        MyBase.Tables.Add(Me.tablePartition_Coefficient1)
        Me.relationMaterial_TypeMaterial = New Global.System.Data.DataRelation("Material TypeMaterial", New Global.System.Data.DataColumn() {Me.tableMaterial_Type.Material_type_IDColumn}, New Global.System.Data.DataColumn() {Me.tableMaterial.Material_TypeColumn}, false)
        Me.Relations.Add(Me.relationMaterial_TypeMaterial)
        Me.relationChemicalPartition_Coefficient = New Global.System.Data.DataRelation("ChemicalPartition Coefficient", New Global.System.Data.DataColumn() {Me.tableChemical.Chemical_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePartition_Coefficient.Chemical_NameColumn}, false)
        Me.Relations.Add(Me.relationChemicalPartition_Coefficient)
        Me.relationMaterialPartition_Coefficient = New Global.System.Data.DataRelation("MaterialPartition Coefficient", New Global.System.Data.DataColumn() {Me.tableMaterial.Material_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePartition_Coefficient.Material_NameColumn}, false)
        Me.Relations.Add(Me.relationMaterialPartition_Coefficient)
        Me.relationTest_ConditionsPartition_Coefficient = New Global.System.Data.DataRelation("Test ConditionsPartition Coefficient", New Global.System.Data.DataColumn() {Me.tableTest_Conditions.Test_Conditions_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePartition_Coefficient.Test_ConditionsColumn}, false)
        Me.Relations.Add(Me.relationTest_ConditionsPartition_Coefficient)
        Me.relationTest_FacilityTest_Conditions = New Global.System.Data.DataRelation("Test FacilityTest Conditions", New Global.System.Data.DataColumn() {Me.tableTest_Facility.Test_Facility_IDColumn}, New Global.System.Data.DataColumn() {Me.tableTest_Conditions.Test_FacilityColumn}, false)
        Me.Relations.Add(Me.relationTest_FacilityTest_Conditions)
        Me.relationReferenceTest_Facility = New Global.System.Data.DataRelation("ReferenceTest Facility", New Global.System.Data.DataColumn() {Me.tableReference.Reference_IDColumn}, New Global.System.Data.DataColumn() {Me.tableTest_Facility.ReferenceColumn}, false)
        Me.Relations.Add(Me.relationReferenceTest_Facility)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeChemical() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaterial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaterial_Type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePartition_Coefficient() As Boolean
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
    Private Function ShouldSerializeTest_Facility() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePartition_Coefficient1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Partition_CoefficientsDataSet = New Partition_CoefficientsDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ChemicalDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChemicalRow)
        
        Private columnChemical_ID As Global.System.Data.DataColumn
        
        Private columnChemical_Name As Global.System.Data.DataColumn
        
        Private columnMolecular_Weight As Global.System.Data.DataColumn
        
        Private _columnVapor_Pressure__Pa_ As Global.System.Data.DataColumn
        
        Private _columnVP_Temperature___C_ As Global.System.Data.DataColumn
        
        Private _columnAir_Diffusion_Coefficient__m_2_s_ As Global.System.Data.DataColumn
        
        Private columnCASN As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Chemical"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Chemical_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChemical_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Chemical_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChemical_Name
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ChemicalRowChanging As ChemicalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ChemicalRowChanged As ChemicalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ChemicalRowDeleting As ChemicalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ChemicalRowDeleted As ChemicalRowChangeEventHandler
        
    End Class
    
End Class
