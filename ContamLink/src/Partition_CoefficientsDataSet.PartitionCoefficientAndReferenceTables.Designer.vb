Option Strict Off
Option Explicit On

Partial Public Class Partition_CoefficientsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Partition_CoefficientDataTable
        Inherits Global.System.Data.TypedTableBase(Of Partition_CoefficientRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Partition_Coefficient_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartition_Coefficient_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Partition_Coefficient__g_air_g_material_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPartition_Coefficient__g_air_g_material_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Standard_Deviation__g_air_g_material_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnStandard_Deviation__g_air_g_material_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Standard_Error__g_air_g_material_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnStandard_Error__g_air_g_material_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Number_of_ExperimentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_Experiments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Analytical_MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalytical_Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Chemical_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChemical_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Material_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterial_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Partition_CoefficientRow
            Get
                Return CType(Me.Rows(index),Partition_CoefficientRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Partition_CoefficientRowChanging As Partition_CoefficientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Partition_CoefficientRowChanged As Partition_CoefficientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Partition_CoefficientRowDeleting As Partition_CoefficientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Partition_CoefficientRowDeleted As Partition_CoefficientRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPartition_CoefficientRow(ByVal row As Partition_CoefficientRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPartition_CoefficientRow(ByVal _Partition_Coefficient__g_air_g_material_ As Double, ByVal _Standard_Deviation__g_air_g_material_ As Double, ByVal _Standard_Error__g_air_g_material_ As Double, ByVal Number_of_Experiments As Integer, ByVal Analytical_Method As String, ByVal Notes As String, ByVal parentChemicalRowByChemicalPartition_Coefficient As ChemicalRow, ByVal parentMaterialRowByMaterialPartition_Coefficient As MaterialRow, ByVal parentTest_ConditionsRowByTest_ConditionsPartition_Coefficient As Test_ConditionsRow) As Partition_CoefficientRow
            Dim rowPartition_CoefficientRow As Partition_CoefficientRow = CType(Me.NewRow,Partition_CoefficientRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Partition_Coefficient__g_air_g_material_, _Standard_Deviation__g_air_g_material_, _Standard_Error__g_air_g_material_, Number_of_Experiments, Analytical_Method, Notes, Nothing, Nothing, Nothing}
            If (Not (parentChemicalRowByChemicalPartition_Coefficient) Is Nothing) Then
                columnValuesArray(7) = parentChemicalRowByChemicalPartition_Coefficient(0)
            End If
            If (Not (parentMaterialRowByMaterialPartition_Coefficient) Is Nothing) Then
                columnValuesArray(8) = parentMaterialRowByMaterialPartition_Coefficient(0)
            End If
            If (Not (parentTest_ConditionsRowByTest_ConditionsPartition_Coefficient) Is Nothing) Then
                columnValuesArray(9) = parentTest_ConditionsRowByTest_ConditionsPartition_Coefficient(0)
            End If
            rowPartition_CoefficientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPartition_CoefficientRow)
            Return rowPartition_CoefficientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPartition_Coefficient_ID(ByVal Partition_Coefficient_ID As Integer) As Partition_CoefficientRow
            Return CType(Me.Rows.Find(New Object() {Partition_Coefficient_ID}),Partition_CoefficientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Partition_CoefficientDataTable = CType(MyBase.Clone,Partition_CoefficientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Partition_CoefficientDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPartition_Coefficient_ID = MyBase.Columns("Partition Coefficient ID")
            Me._columnPartition_Coefficient__g_air_g_material_ = MyBase.Columns("Partition Coefficient (g air/g material)")
            Me._columnStandard_Deviation__g_air_g_material_ = MyBase.Columns("Standard Deviation (g air/g material)")
            Me._columnStandard_Error__g_air_g_material_ = MyBase.Columns("Standard Error (g air/g material)")
            Me.columnNumber_of_Experiments = MyBase.Columns("Number of Experiments")
            Me.columnAnalytical_Method = MyBase.Columns("Analytical Method")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnChemical_Name = MyBase.Columns("Chemical Name")
            Me.columnMaterial_Name = MyBase.Columns("Material Name")
            Me.columnTest_Conditions = MyBase.Columns("Test Conditions")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPartition_Coefficient_ID = New Global.System.Data.DataColumn("Partition Coefficient ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartition_Coefficient_ID)
            Me._columnPartition_Coefficient__g_air_g_material_ = New Global.System.Data.DataColumn("Partition Coefficient (g air/g material)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPartition_Coefficient__g_air_g_material_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPartition_Coefficient__g_air_g_material_")
            Me._columnPartition_Coefficient__g_air_g_material_.ExtendedProperties.Add("Generator_UserColumnName", "Partition Coefficient (g air/g material)")
            MyBase.Columns.Add(Me._columnPartition_Coefficient__g_air_g_material_)
            Me._columnStandard_Deviation__g_air_g_material_ = New Global.System.Data.DataColumn("Standard Deviation (g air/g material)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnStandard_Deviation__g_air_g_material_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnStandard_Deviation__g_air_g_material_")
            Me._columnStandard_Deviation__g_air_g_material_.ExtendedProperties.Add("Generator_UserColumnName", "Standard Deviation (g air/g material)")
            MyBase.Columns.Add(Me._columnStandard_Deviation__g_air_g_material_)
            Me._columnStandard_Error__g_air_g_material_ = New Global.System.Data.DataColumn("Standard Error (g air/g material)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnStandard_Error__g_air_g_material_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnStandard_Error__g_air_g_material_")
            Me._columnStandard_Error__g_air_g_material_.ExtendedProperties.Add("Generator_UserColumnName", "Standard Error (g air/g material)")
            MyBase.Columns.Add(Me._columnStandard_Error__g_air_g_material_)
            Me.columnNumber_of_Experiments = New Global.System.Data.DataColumn("Number of Experiments", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_Experiments)
            Me.columnAnalytical_Method = New Global.System.Data.DataColumn("Analytical Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalytical_Method)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnChemical_Name = New Global.System.Data.DataColumn("Chemical Name", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChemical_Name)
            Me.columnMaterial_Name = New Global.System.Data.DataColumn("Material Name", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial_Name)
            Me.columnTest_Conditions = New Global.System.Data.DataColumn("Test Conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Conditions)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPartition_Coefficient_ID}, true))
            Me.columnPartition_Coefficient_ID.AutoIncrement = true
            Me.columnPartition_Coefficient_ID.AutoIncrementSeed = -1
            Me.columnPartition_Coefficient_ID.AutoIncrementStep = -1
            Me.columnPartition_Coefficient_ID.AllowDBNull = false
            Me.columnPartition_Coefficient_ID.Unique = true
            Me.columnAnalytical_Method.MaxLength = 255
            Me.columnNotes.MaxLength = 536870910
            Me.columnTest_Conditions.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPartition_CoefficientRow() As Partition_CoefficientRow
            Return CType(Me.NewRow,Partition_CoefficientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Partition_CoefficientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Partition_CoefficientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Partition_CoefficientRowChangedEvent) Is Nothing) Then
                RaiseEvent Partition_CoefficientRowChanged(Me, New Partition_CoefficientRowChangeEvent(CType(e.Row,Partition_CoefficientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Partition_CoefficientRowChangingEvent) Is Nothing) Then
                RaiseEvent Partition_CoefficientRowChanging(Me, New Partition_CoefficientRowChangeEvent(CType(e.Row,Partition_CoefficientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Partition_CoefficientRowDeletedEvent) Is Nothing) Then
                RaiseEvent Partition_CoefficientRowDeleted(Me, New Partition_CoefficientRowChangeEvent(CType(e.Row,Partition_CoefficientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Partition_CoefficientRowDeletingEvent) Is Nothing) Then
                RaiseEvent Partition_CoefficientRowDeleting(Me, New Partition_CoefficientRowChangeEvent(CType(e.Row,Partition_CoefficientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePartition_CoefficientRow(ByVal row As Partition_CoefficientRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Partition_CoefficientsDataSet = New Partition_CoefficientsDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Partition_CoefficientDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ReferenceDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReferenceRow)
        
        Private columnReference_ID As Global.System.Data.DataColumn
        
        Private columnReference_Title As Global.System.Data.DataColumn
        
        Private columnAuthors As Global.System.Data.DataColumn
        
        Private columnYear_of_Publication As Global.System.Data.DataColumn
        
        Private columnJournal_name As Global.System.Data.DataColumn
        
        Private columnComplete_Citation As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Reference"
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
        Public ReadOnly Property Reference_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reference_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuthorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Year_of_PublicationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear_of_Publication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Journal_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Complete_CitationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplete_Citation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReferenceRow
            Get
                Return CType(Me.Rows(index),ReferenceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReferenceRowChanging As ReferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReferenceRowChanged As ReferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReferenceRowDeleting As ReferenceRowChangeEventHandler
        
    End Class
    
End Class
