Option Strict Off
Option Explicit On

Partial Public Class Partition_CoefficientsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Test_ConditionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Test_ConditionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTest_Conditions_ID = New Global.System.Data.DataColumn("Test Conditions ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Conditions_ID)
            Me.columnTest_Facility = New Global.System.Data.DataColumn("Test Facility", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Facility)
            Me._columnTemperature___C_ = New Global.System.Data.DataColumn("Temperature ( C)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTemperature___C_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTemperature___C_")
            Me._columnTemperature___C_.ExtendedProperties.Add("Generator_UserColumnName", "Temperature ( C)")
            MyBase.Columns.Add(Me._columnTemperature___C_)
            Me._columnRelative_Humidty____ = New Global.System.Data.DataColumn("Relative Humidty (%)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRelative_Humidty____.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRelative_Humidty____")
            Me._columnRelative_Humidty____.ExtendedProperties.Add("Generator_UserColumnName", "Relative Humidty (%)")
            MyBase.Columns.Add(Me._columnRelative_Humidty____)
            Me._columnAir_Change_Rates__1_h_ = New Global.System.Data.DataColumn("Air Change Rates (1/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAir_Change_Rates__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAir_Change_Rates__1_h_")
            Me._columnAir_Change_Rates__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Air Change Rates (1/h)")
            MyBase.Columns.Add(Me._columnAir_Change_Rates__1_h_)
            Me._columnAirVelocity__m_s_ = New Global.System.Data.DataColumn("AirVelocity (m/s)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAirVelocity__m_s_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAirVelocity__m_s_")
            Me._columnAirVelocity__m_s_.ExtendedProperties.Add("Generator_UserColumnName", "AirVelocity (m/s)")
            MyBase.Columns.Add(Me._columnAirVelocity__m_s_)
            Me._columnMixing_Time__h_ = New Global.System.Data.DataColumn("Mixing Time (h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMixing_Time__h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMixing_Time__h_")
            Me._columnMixing_Time__h_.ExtendedProperties.Add("Generator_UserColumnName", "Mixing Time (h)")
            MyBase.Columns.Add(Me._columnMixing_Time__h_)
            Me._columnMixer_Speed__rpm_ = New Global.System.Data.DataColumn("Mixer Speed (rpm)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMixer_Speed__rpm_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMixer_Speed__rpm_")
            Me._columnMixer_Speed__rpm_.ExtendedProperties.Add("Generator_UserColumnName", "Mixer Speed (rpm)")
            MyBase.Columns.Add(Me._columnMixer_Speed__rpm_)
            Me.columnMaterial_Preparation = New Global.System.Data.DataColumn("Material Preparation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial_Preparation)
            Me._columnMaterial_Pre_conditioning = New Global.System.Data.DataColumn("Material Pre-conditioning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMaterial_Pre_conditioning.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMaterial_Pre_conditioning")
            Me._columnMaterial_Pre_conditioning.ExtendedProperties.Add("Generator_UserColumnName", "Material Pre-conditioning")
            MyBase.Columns.Add(Me._columnMaterial_Pre_conditioning)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTest_Conditions_ID}, true))
            Me.columnTest_Conditions_ID.AllowDBNull = false
            Me.columnTest_Conditions_ID.Unique = true
            Me.columnTest_Conditions_ID.MaxLength = 255
            Me.columnTest_Facility.MaxLength = 255
            Me.columnMaterial_Preparation.MaxLength = 255
            Me._columnMaterial_Pre_conditioning.MaxLength = 255
            Me.columnNotes.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTest_ConditionsRow() As Test_ConditionsRow
            Return CType(Me.NewRow,Test_ConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Test_ConditionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Test_ConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Test_ConditionsRowChangedEvent) Is Nothing) Then
                RaiseEvent Test_ConditionsRowChanged(Me, New Test_ConditionsRowChangeEvent(CType(e.Row,Test_ConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Test_ConditionsRowChangingEvent) Is Nothing) Then
                RaiseEvent Test_ConditionsRowChanging(Me, New Test_ConditionsRowChangeEvent(CType(e.Row,Test_ConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Test_ConditionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Test_ConditionsRowDeleted(Me, New Test_ConditionsRowChangeEvent(CType(e.Row,Test_ConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Test_ConditionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Test_ConditionsRowDeleting(Me, New Test_ConditionsRowChangeEvent(CType(e.Row,Test_ConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTest_ConditionsRow(ByVal row As Test_ConditionsRow)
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
            attribute2.FixedValue = "Test_ConditionsDataTable"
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
    Partial Public Class Test_FacilityDataTable
        Inherits Global.System.Data.TypedTableBase(Of Test_FacilityRow)
        
        Private columnTest_Facility_ID As Global.System.Data.DataColumn
        
        Private columnTest_Facility_Type As Global.System.Data.DataColumn
        
        Private columnTest_Facility_Material As Global.System.Data.DataColumn
        
        Private columnTest_Facility_Location As Global.System.Data.DataColumn
        
        Private columnTest_Facility_Description As Global.System.Data.DataColumn
        
        Private columnFacility_Mixing_Mechanism As Global.System.Data.DataColumn
        
        Private _columnTest_Facility_Volume__m_3_ As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Test Facility"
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
        Public ReadOnly Property Test_Facility_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Facility_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_Facility_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Facility_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_Facility_MaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Facility_Material
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_Facility_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Facility_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_Facility_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Facility_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Facility_Mixing_MechanismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacility_Mixing_Mechanism
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Test_Facility_Volume__m_3_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnTest_Facility_Volume__m_3_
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
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Test_FacilityRow
            Get
                Return CType(Me.Rows(index),Test_FacilityRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Test_FacilityRowChanging As Test_FacilityRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Test_FacilityRowChanged As Test_FacilityRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Test_FacilityRowDeleting As Test_FacilityRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Test_FacilityRowDeleted As Test_FacilityRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTest_FacilityRow(ByVal row As Test_FacilityRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTest_FacilityRow(ByVal Test_Facility_ID As String, ByVal Test_Facility_Type As String, ByVal Test_Facility_Material As String, ByVal Test_Facility_Location As String, ByVal Test_Facility_Description As String, ByVal Facility_Mixing_Mechanism As String, ByVal _Test_Facility_Volume__m_3_ As Double, ByVal Notes As String, ByVal parentReferenceRowByReferenceTest_Facility As ReferenceRow) As Test_FacilityRow
            Dim rowTest_FacilityRow As Test_FacilityRow = CType(Me.NewRow,Test_FacilityRow)
            Dim columnValuesArray() As Object = New Object() {Test_Facility_ID, Test_Facility_Type, Test_Facility_Material, Test_Facility_Location, Test_Facility_Description, Facility_Mixing_Mechanism, _Test_Facility_Volume__m_3_, Notes, Nothing}
            If (Not (parentReferenceRowByReferenceTest_Facility) Is Nothing) Then
                columnValuesArray(8) = parentReferenceRowByReferenceTest_Facility(0)
            End If
            rowTest_FacilityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTest_FacilityRow)
            Return rowTest_FacilityRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTest_Facility_ID(ByVal Test_Facility_ID As String) As Test_FacilityRow
            Return CType(Me.Rows.Find(New Object() {Test_Facility_ID}),Test_FacilityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Test_FacilityDataTable = CType(MyBase.Clone,Test_FacilityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Test_FacilityDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTest_Facility_ID = MyBase.Columns("Test Facility ID")
            Me.columnTest_Facility_Type = MyBase.Columns("Test Facility Type")
            Me.columnTest_Facility_Material = MyBase.Columns("Test Facility Material")
            Me.columnTest_Facility_Location = MyBase.Columns("Test Facility Location")
            Me.columnTest_Facility_Description = MyBase.Columns("Test Facility Description")
            Me.columnFacility_Mixing_Mechanism = MyBase.Columns("Facility Mixing Mechanism")
            Me._columnTest_Facility_Volume__m_3_ = MyBase.Columns("Test Facility Volume (m^3)")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnReference = MyBase.Columns("Reference")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTest_Facility_ID = New Global.System.Data.DataColumn("Test Facility ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Facility_ID)
            Me.columnTest_Facility_Type = New Global.System.Data.DataColumn("Test Facility Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Facility_Type)
            Me.columnTest_Facility_Material = New Global.System.Data.DataColumn("Test Facility Material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Facility_Material)
            Me.columnTest_Facility_Location = New Global.System.Data.DataColumn("Test Facility Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Facility_Location)
            Me.columnTest_Facility_Description = New Global.System.Data.DataColumn("Test Facility Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Facility_Description)
            Me.columnFacility_Mixing_Mechanism = New Global.System.Data.DataColumn("Facility Mixing Mechanism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacility_Mixing_Mechanism)
            Me._columnTest_Facility_Volume__m_3_ = New Global.System.Data.DataColumn("Test Facility Volume (m^3)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTest_Facility_Volume__m_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTest_Facility_Volume__m_3_")
            Me._columnTest_Facility_Volume__m_3_.ExtendedProperties.Add("Generator_UserColumnName", "Test Facility Volume (m^3)")
            MyBase.Columns.Add(Me._columnTest_Facility_Volume__m_3_)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTest_Facility_ID}, true))
            Me.columnTest_Facility_ID.AllowDBNull = false
            Me.columnTest_Facility_ID.Unique = true
            Me.columnTest_Facility_ID.MaxLength = 255
            Me.columnTest_Facility_Type.MaxLength = 255
            Me.columnTest_Facility_Material.MaxLength = 255
            Me.columnTest_Facility_Location.MaxLength = 255
            Me.columnTest_Facility_Description.MaxLength = 536870910
            Me.columnFacility_Mixing_Mechanism.MaxLength = 255
            Me.columnNotes.MaxLength = 536870910
            Me.columnReference.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTest_FacilityRow() As Test_FacilityRow
            Return CType(Me.NewRow,Test_FacilityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Test_FacilityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Test_FacilityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Test_FacilityRowChangedEvent) Is Nothing) Then
                RaiseEvent Test_FacilityRowChanged(Me, New Test_FacilityRowChangeEvent(CType(e.Row,Test_FacilityRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
