Option Strict Off
Option Explicit On

Partial Public Class EPA_Sources_of_Indoor_Air_EmissionsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestcondDataTable
        Inherits Global.System.Data.TypedTableBase(Of TestcondRow)
        
        Private columnTestCond_ID As Global.System.Data.DataColumn
        
        Private columnTest_Condition_Name As Global.System.Data.DataColumn
        
        Private columnTest_Facility_Type As Global.System.Data.DataColumn
        
        Private _columnTemperature___C_ As Global.System.Data.DataColumn
        
        Private _columnTemperature_Uncertainty______C_ As Global.System.Data.DataColumn
        
        Private _columnHumidity____ As Global.System.Data.DataColumn
        
        Private _columnHumidity_Uncertainty________ As Global.System.Data.DataColumn
        
        Private _columnSurface_Air_Velocity__m_s_ As Global.System.Data.DataColumn
        
        Private columnTurbulent_Kinetic_Energy As Global.System.Data.DataColumn
        
        Private _columnAir_change_rate__1_h_ As Global.System.Data.DataColumn
        
        Private _columnAir_change_rate_uncertainty______1_h_ As Global.System.Data.DataColumn
        
        Private columnTest_facility_construction_material As Global.System.Data.DataColumn
        
        Private _columnTest_facility_volume__m_3_ As Global.System.Data.DataColumn
        
        Private columnTCondNotes As Global.System.Data.DataColumn
        
        Private _columnIndividual_VOC____2_ug_m_3_ As Global.System.Data.DataColumn
        
        Private _columnSum_VOC____10_ug_m_3_ As Global.System.Data.DataColumn
        
        Public Event TestcondRowChanging As TestcondRowChangeEventHandler
        
        Public Event TestcondRowChanged As TestcondRowChangeEventHandler
        
        Public Event TestcondRowDeleting As TestcondRowChangeEventHandler
        
        Public Event TestcondRowDeleted As TestcondRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTestcondRow( _
                    ByVal Test_Condition_Name As String,  _
                    ByVal Test_Facility_Type As String,  _
                    ByVal _Temperature___C_ As Single,  _
                    ByVal _Temperature_Uncertainty______C_ As Single,  _
                    ByVal _Humidity____ As Single,  _
                    ByVal _Humidity_Uncertainty________ As Single,  _
                    ByVal _Surface_Air_Velocity__m_s_ As Single,  _
                    ByVal Turbulent_Kinetic_Energy As Single,  _
                    ByVal _Air_change_rate__1_h_ As Single,  _
                    ByVal _Air_change_rate_uncertainty______1_h_ As Single,  _
                    ByVal Test_facility_construction_material As String,  _
                    ByVal _Test_facility_volume__m_3_ As Single,  _
                    ByVal TCondNotes As String,  _
                    ByVal _Individual_VOC____2_ug_m_3_ As Boolean,  _
                    ByVal _Sum_VOC____10_ug_m_3_ As Boolean) As TestcondRow
            Dim rowTestcondRow As TestcondRow = CType(Me.NewRow,TestcondRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Test_Condition_Name, Test_Facility_Type, _Temperature___C_, _Temperature_Uncertainty______C_, _Humidity____, _Humidity_Uncertainty________, _Surface_Air_Velocity__m_s_, Turbulent_Kinetic_Energy, _Air_change_rate__1_h_, _Air_change_rate_uncertainty______1_h_, Test_facility_construction_material, _Test_facility_volume__m_3_, TCondNotes, _Individual_VOC____2_ug_m_3_, _Sum_VOC____10_ug_m_3_}
            rowTestcondRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTestcondRow)
            Return rowTestcondRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTestCond_ID(ByVal TestCond_ID As Integer) As TestcondRow
            Return CType(Me.Rows.Find(New Object() {TestCond_ID}),TestcondRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TestcondDataTable = CType(MyBase.Clone,TestcondDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TestcondDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTestCond_ID = MyBase.Columns("TestCond_ID")
            Me.columnTest_Condition_Name = MyBase.Columns("Test Condition Name")
            Me.columnTest_Facility_Type = MyBase.Columns("Test Facility Type")
            Me._columnTemperature___C_ = MyBase.Columns("Temperature ( C)")
            Me._columnTemperature_Uncertainty______C_ = MyBase.Columns("Temperature Uncertainty (+/- C)")
            Me._columnHumidity____ = MyBase.Columns("Humidity (%)")
            Me._columnHumidity_Uncertainty________ = MyBase.Columns("Humidity Uncertainty (+/- %)")
            Me._columnSurface_Air_Velocity__m_s_ = MyBase.Columns("Surface Air Velocity (m/s)")
            Me.columnTurbulent_Kinetic_Energy = MyBase.Columns("Turbulent Kinetic Energy")
            Me._columnAir_change_rate__1_h_ = MyBase.Columns("Air change rate (1/h)")
            Me._columnAir_change_rate_uncertainty______1_h_ = MyBase.Columns("Air change rate uncertainty (+/- 1/h)")
            Me.columnTest_facility_construction_material = MyBase.Columns("Test facility construction material")
            Me._columnTest_facility_volume__m_3_ = MyBase.Columns("Test facility volume (m^3)")
            Me.columnTCondNotes = MyBase.Columns("TCondNotes")
            Me._columnIndividual_VOC____2_ug_m_3_ = MyBase.Columns("Individual VOC <= 2 ug/m^3)")
            Me._columnSum_VOC____10_ug_m_3_ = MyBase.Columns("Sum VOC <= 10 ug/m^3)")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTestCond_ID = New Global.System.Data.DataColumn("TestCond_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestCond_ID)
            Me.columnTest_Condition_Name = New Global.System.Data.DataColumn("Test Condition Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Condition_Name)
            Me.columnTest_Facility_Type = New Global.System.Data.DataColumn("Test Facility Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Facility_Type)
            Me._columnTemperature___C_ = New Global.System.Data.DataColumn("Temperature ( C)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTemperature___C_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTemperature___C_")
            Me._columnTemperature___C_.ExtendedProperties.Add("Generator_UserColumnName", "Temperature ( C)")
            MyBase.Columns.Add(Me._columnTemperature___C_)
            Me._columnTemperature_Uncertainty______C_ = New Global.System.Data.DataColumn("Temperature Uncertainty (+/- C)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTemperature_Uncertainty______C_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTemperature_Uncertainty______C_")
            Me._columnTemperature_Uncertainty______C_.ExtendedProperties.Add("Generator_UserColumnName", "Temperature Uncertainty (+/- C)")
            MyBase.Columns.Add(Me._columnTemperature_Uncertainty______C_)
            Me._columnHumidity____ = New Global.System.Data.DataColumn("Humidity (%)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHumidity____.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHumidity____")
            Me._columnHumidity____.ExtendedProperties.Add("Generator_UserColumnName", "Humidity (%)")
            MyBase.Columns.Add(Me._columnHumidity____)
            Me._columnHumidity_Uncertainty________ = New Global.System.Data.DataColumn("Humidity Uncertainty (+/- %)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHumidity_Uncertainty________.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHumidity_Uncertainty________")
            Me._columnHumidity_Uncertainty________.ExtendedProperties.Add("Generator_UserColumnName", "Humidity Uncertainty (+/- %)")
            MyBase.Columns.Add(Me._columnHumidity_Uncertainty________)
            Me._columnSurface_Air_Velocity__m_s_ = New Global.System.Data.DataColumn("Surface Air Velocity (m/s)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSurface_Air_Velocity__m_s_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSurface_Air_Velocity__m_s_")
            Me._columnSurface_Air_Velocity__m_s_.ExtendedProperties.Add("Generator_UserColumnName", "Surface Air Velocity (m/s)")
            MyBase.Columns.Add(Me._columnSurface_Air_Velocity__m_s_)
            Me.columnTurbulent_Kinetic_Energy = New Global.System.Data.DataColumn("Turbulent Kinetic Energy", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurbulent_Kinetic_Energy)
            Me._columnAir_change_rate__1_h_ = New Global.System.Data.DataColumn("Air change rate (1/h)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAir_change_rate__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAir_change_rate__1_h_")
            Me._columnAir_change_rate__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Air change rate (1/h)")
            MyBase.Columns.Add(Me._columnAir_change_rate__1_h_)
            Me._columnAir_change_rate_uncertainty______1_h_ = New Global.System.Data.DataColumn("Air change rate uncertainty (+/- 1/h)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAir_change_rate_uncertainty______1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAir_change_rate_uncertainty______1_h_")
            Me._columnAir_change_rate_uncertainty______1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Air change rate uncertainty (+/- 1/h)")
            MyBase.Columns.Add(Me._columnAir_change_rate_uncertainty______1_h_)
            Me.columnTest_facility_construction_material = New Global.System.Data.DataColumn("Test facility construction material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_facility_construction_material)
            Me._columnTest_facility_volume__m_3_ = New Global.System.Data.DataColumn("Test facility volume (m^3)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTest_facility_volume__m_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTest_facility_volume__m_3_")
            Me._columnTest_facility_volume__m_3_.ExtendedProperties.Add("Generator_UserColumnName", "Test facility volume (m^3)")
            MyBase.Columns.Add(Me._columnTest_facility_volume__m_3_)
            Me.columnTCondNotes = New Global.System.Data.DataColumn("TCondNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCondNotes)
            Me._columnIndividual_VOC____2_ug_m_3_ = New Global.System.Data.DataColumn("Individual VOC <= 2 ug/m^3)", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIndividual_VOC____2_ug_m_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIndividual_VOC____2_ug_m_3_")
            Me._columnIndividual_VOC____2_ug_m_3_.ExtendedProperties.Add("Generator_UserColumnName", "Individual VOC <= 2 ug/m^3)")
            MyBase.Columns.Add(Me._columnIndividual_VOC____2_ug_m_3_)
            Me._columnSum_VOC____10_ug_m_3_ = New Global.System.Data.DataColumn("Sum VOC <= 10 ug/m^3)", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSum_VOC____10_ug_m_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSum_VOC____10_ug_m_3_")
            Me._columnSum_VOC____10_ug_m_3_.ExtendedProperties.Add("Generator_UserColumnName", "Sum VOC <= 10 ug/m^3)")
            MyBase.Columns.Add(Me._columnSum_VOC____10_ug_m_3_)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTestCond_ID}, true))
            Me.columnTestCond_ID.AutoIncrement = true
            Me.columnTestCond_ID.AutoIncrementSeed = -1
            Me.columnTestCond_ID.AutoIncrementStep = -1
            Me.columnTestCond_ID.AllowDBNull = false
            Me.columnTestCond_ID.Unique = true
            Me.columnTest_Condition_Name.MaxLength = 50
            Me.columnTest_Facility_Type.MaxLength = 50
            Me.columnTest_facility_construction_material.MaxLength = 20
            Me.columnTCondNotes.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTestcondRow() As TestcondRow
            Return CType(Me.NewRow,TestcondRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TestcondRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TestcondRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TestcondRowChangedEvent) Is Nothing) Then
                RaiseEvent TestcondRowChanged(Me, New TestcondRowChangeEvent(CType(e.Row,TestcondRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TestcondRowChangingEvent) Is Nothing) Then
                RaiseEvent TestcondRowChanging(Me, New TestcondRowChangeEvent(CType(e.Row,TestcondRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TestcondRowDeletedEvent) Is Nothing) Then
                RaiseEvent TestcondRowDeleted(Me, New TestcondRowChangeEvent(CType(e.Row,TestcondRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TestcondRowDeletingEvent) Is Nothing) Then
                RaiseEvent TestcondRowDeleting(Me, New TestcondRowChangeEvent(CType(e.Row,TestcondRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTestcondRow(ByVal row As TestcondRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EPA_Sources_of_Indoor_Air_EmissionsDataSet = New EPA_Sources_of_Indoor_Air_EmissionsDataSet()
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
            attribute2.FixedValue = "TestcondDataTable"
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
    Partial Public Class TypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TypesRow)
        
        Private columnCatID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnTypeID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Types"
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
        Public ReadOnly Property CatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TypesRow
            Get
                Return CType(Me.Rows(index),TypesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TypesRowChanging As TypesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TypesRowChanged As TypesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TypesRowDeleting As TypesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TypesRowDeleted As TypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTypesRow(ByVal row As TypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTypesRow(ByVal parentCategoryRowByCategoryTypes As CategoryRow, ByVal Type As String) As TypesRow
            Dim rowTypesRow As TypesRow = CType(Me.NewRow,TypesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Type, Nothing}
            If (Not (parentCategoryRowByCategoryTypes) Is Nothing) Then
                columnValuesArray(0) = parentCategoryRowByCategoryTypes(1)
            End If
            rowTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTypesRow)
            Return rowTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTypeID(ByVal TypeID As Integer) As TypesRow
            Return CType(Me.Rows.Find(New Object() {TypeID}),TypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TypesDataTable = CType(MyBase.Clone,TypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCatID = MyBase.Columns("CatID")
            Me.columnType = MyBase.Columns("Type")
            Me.columnTypeID = MyBase.Columns("TypeID")
        End Sub
        
    End Class
    
End Class
