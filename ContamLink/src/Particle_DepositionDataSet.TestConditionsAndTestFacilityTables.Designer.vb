Option Strict Off
Option Explicit On

Partial Public Class Particle_DepositionDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Test_ConditionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Test_ConditionsRow)
        
        Private columnTestCondID As Global.System.Data.DataColumn
        
        Private columnTestFacilityID As Global.System.Data.DataColumn
        
        Private _columnTemperature___C_ As Global.System.Data.DataColumn
        
        Private _columnRelativeHumidity____ As Global.System.Data.DataColumn
        
        Private _columnAirChangeRates__1_h_ As Global.System.Data.DataColumn
        
        Private _columnAirSpeed__m_s_ As Global.System.Data.DataColumn
        
        Private _columnMixingTime__h_ As Global.System.Data.DataColumn
        
        Private _columnMixer_Speed__rpm_ As Global.System.Data.DataColumn
        
        Private columnFlow_Rate As Global.System.Data.DataColumn
        
        Private columnHVACFanStatus As Global.System.Data.DataColumn
        
        Private columnAirCleaner As Global.System.Data.DataColumn
        
        Private columnFurnaceFilters As Global.System.Data.DataColumn
        
        Private columnGenerationMethod As Global.System.Data.DataColumn
        
        Private columnFurnishings As Global.System.Data.DataColumn
        
        Private columnWall_Texture As Global.System.Data.DataColumn
        
        Private columnCeiling_Texture As Global.System.Data.DataColumn
        
        Private columnFloor_Type As Global.System.Data.DataColumn
        
        Private columnOther_Textures As Global.System.Data.DataColumn
        
        Private _columnTotal_Surface_Area_Volume_Ratio__1_m_ As Global.System.Data.DataColumn
        
        Private columnParticle_Shape As Global.System.Data.DataColumn
        
        Private columnParticleComposition As Global.System.Data.DataColumn
        
        Private columnParticles_Neutralized As Global.System.Data.DataColumn
        
        Private _columnDensity__g_cm_3_ As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTestCondID = New Global.System.Data.DataColumn("TestCondID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestCondID)
            Me.columnTestFacilityID = New Global.System.Data.DataColumn("TestFacilityID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestFacilityID)
            Me._columnTemperature___C_ = New Global.System.Data.DataColumn("Temperature ( C)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTemperature___C_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTemperature___C_")
            Me._columnTemperature___C_.ExtendedProperties.Add("Generator_UserColumnName", "Temperature ( C)")
            MyBase.Columns.Add(Me._columnTemperature___C_)
            Me._columnRelativeHumidity____ = New Global.System.Data.DataColumn("RelativeHumidity (%)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRelativeHumidity____.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRelativeHumidity____")
            Me._columnRelativeHumidity____.ExtendedProperties.Add("Generator_UserColumnName", "RelativeHumidity (%)")
            MyBase.Columns.Add(Me._columnRelativeHumidity____)
            Me._columnAirChangeRates__1_h_ = New Global.System.Data.DataColumn("AirChangeRates (1/h)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAirChangeRates__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAirChangeRates__1_h_")
            Me._columnAirChangeRates__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "AirChangeRates (1/h)")
            MyBase.Columns.Add(Me._columnAirChangeRates__1_h_)
            Me._columnAirSpeed__m_s_ = New Global.System.Data.DataColumn("AirSpeed (m/s)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAirSpeed__m_s_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAirSpeed__m_s_")
            Me._columnAirSpeed__m_s_.ExtendedProperties.Add("Generator_UserColumnName", "AirSpeed (m/s)")
            MyBase.Columns.Add(Me._columnAirSpeed__m_s_)
            Me._columnMixingTime__h_ = New Global.System.Data.DataColumn("MixingTime (h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMixingTime__h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMixingTime__h_")
            Me._columnMixingTime__h_.ExtendedProperties.Add("Generator_UserColumnName", "MixingTime (h)")
            MyBase.Columns.Add(Me._columnMixingTime__h_)
            Me._columnMixer_Speed__rpm_ = New Global.System.Data.DataColumn("Mixer Speed (rpm)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMixer_Speed__rpm_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMixer_Speed__rpm_")
            Me._columnMixer_Speed__rpm_.ExtendedProperties.Add("Generator_UserColumnName", "Mixer Speed (rpm)")
            MyBase.Columns.Add(Me._columnMixer_Speed__rpm_)
            Me.columnFlow_Rate = New Global.System.Data.DataColumn("Flow Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlow_Rate)
            Me.columnHVACFanStatus = New Global.System.Data.DataColumn("HVACFanStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHVACFanStatus)
            Me.columnAirCleaner = New Global.System.Data.DataColumn("AirCleaner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirCleaner)
            Me.columnFurnaceFilters = New Global.System.Data.DataColumn("FurnaceFilters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurnaceFilters)
            Me.columnGenerationMethod = New Global.System.Data.DataColumn("GenerationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerationMethod)
            Me.columnFurnishings = New Global.System.Data.DataColumn("Furnishings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurnishings)
            Me.columnWall_Texture = New Global.System.Data.DataColumn("Wall Texture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWall_Texture)
            Me.columnCeiling_Texture = New Global.System.Data.DataColumn("Ceiling Texture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCeiling_Texture)
            Me.columnFloor_Type = New Global.System.Data.DataColumn("Floor Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloor_Type)
            Me.columnOther_Textures = New Global.System.Data.DataColumn("Other Textures", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther_Textures)
            Me._columnTotal_Surface_Area_Volume_Ratio__1_m_ = New Global.System.Data.DataColumn("Total Surface Area/Volume Ratio (1/m)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTotal_Surface_Area_Volume_Ratio__1_m_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTotal_Surface_Area_Volume_Ratio__1_m_")
            Me._columnTotal_Surface_Area_Volume_Ratio__1_m_.ExtendedProperties.Add("Generator_UserColumnName", "Total Surface Area/Volume Ratio (1/m)")
            MyBase.Columns.Add(Me._columnTotal_Surface_Area_Volume_Ratio__1_m_)
            Me.columnParticle_Shape = New Global.System.Data.DataColumn("Particle Shape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticle_Shape)
            Me.columnParticleComposition = New Global.System.Data.DataColumn("ParticleComposition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticleComposition)
            Me.columnParticles_Neutralized = New Global.System.Data.DataColumn("Particles Neutralized", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticles_Neutralized)
            Me._columnDensity__g_cm_3_ = New Global.System.Data.DataColumn("Density (g/cm^3)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDensity__g_cm_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDensity__g_cm_3_")
            Me._columnDensity__g_cm_3_.ExtendedProperties.Add("Generator_UserColumnName", "Density (g/cm^3)")
            MyBase.Columns.Add(Me._columnDensity__g_cm_3_)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTestCondID}, true))
            Me.columnTestCondID.AllowDBNull = false
            Me.columnTestCondID.Unique = true
            Me.columnTestCondID.MaxLength = 50
            Me.columnTestFacilityID.MaxLength = 50
            Me._columnAirChangeRates__1_h_.MaxLength = 50
            Me.columnHVACFanStatus.MaxLength = 50
            Me.columnAirCleaner.MaxLength = 50
            Me.columnFurnaceFilters.MaxLength = 150
            Me.columnGenerationMethod.MaxLength = 245
            Me.columnFurnishings.MaxLength = 50
            Me.columnWall_Texture.MaxLength = 255
            Me.columnCeiling_Texture.MaxLength = 255
            Me.columnFloor_Type.MaxLength = 255
            Me.columnOther_Textures.MaxLength = 255
            Me.columnParticle_Shape.MaxLength = 50
            Me.columnParticleComposition.MaxLength = 50
            Me.columnNotes.MaxLength = 255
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
            Dim ds As Particle_DepositionDataSet = New Particle_DepositionDataSet()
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
        
        Private columnTestFacilityID As Global.System.Data.DataColumn
        
        Private columnReferenceID As Global.System.Data.DataColumn
        
        Private columnTestFacilityType As Global.System.Data.DataColumn
        
        Private columnTestFacilityLocation As Global.System.Data.DataColumn
        
        Private _columnVolume__m_3_ As Global.System.Data.DataColumn
        
        Private _columnFloor_Area__m_2_ As Global.System.Data.DataColumn
        
        Private _columnCeiling_Height__m_ As Global.System.Data.DataColumn
        
        Private _columnArea_Volume_Ratio__1_m_ As Global.System.Data.DataColumn
        
        Private columnTestFacilityDescription As Global.System.Data.DataColumn
        
        Private columnMixing_Mechanism As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property TestFacilityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestFacilityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReferenceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TestFacilityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestFacilityType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TestFacilityLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestFacilityLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Volume__m_3_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnVolume__m_3_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Floor_Area__m_2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnFloor_Area__m_2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Ceiling_Height__m_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCeiling_Height__m_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Area_Volume_Ratio__1_m_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnArea_Volume_Ratio__1_m_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TestFacilityDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestFacilityDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mixing_MechanismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixing_Mechanism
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
        Public Overloads Function AddTest_FacilityRow( _
                    ByVal TestFacilityID As String,  _
                    ByVal parentReferenceRowByReferenceTest_Facility As ReferenceRow,  _
                    ByVal TestFacilityType As String,  _
                    ByVal TestFacilityLocation As String,  _
                    ByVal _Volume__m_3_ As Double,  _
                    ByVal _Floor_Area__m_2_ As Double,  _
                    ByVal _Ceiling_Height__m_ As Double,  _
                    ByVal _Area_Volume_Ratio__1_m_ As Double,  _
                    ByVal TestFacilityDescription As String,  _
                    ByVal Mixing_Mechanism As String,  _
                    ByVal Notes As String) As Test_FacilityRow
            Dim rowTest_FacilityRow As Test_FacilityRow = CType(Me.NewRow,Test_FacilityRow)
            Dim columnValuesArray() As Object = New Object() {TestFacilityID, Nothing, TestFacilityType, TestFacilityLocation, _Volume__m_3_, _Floor_Area__m_2_, _Ceiling_Height__m_, _Area_Volume_Ratio__1_m_, TestFacilityDescription, Mixing_Mechanism, Notes}
            If (Not (parentReferenceRowByReferenceTest_Facility) Is Nothing) Then
                columnValuesArray(1) = parentReferenceRowByReferenceTest_Facility(0)
            End If
            rowTest_FacilityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTest_FacilityRow)
            Return rowTest_FacilityRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTestFacilityID(ByVal TestFacilityID As String) As Test_FacilityRow
            Return CType(Me.Rows.Find(New Object() {TestFacilityID}),Test_FacilityRow)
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
            Me.columnTestFacilityID = MyBase.Columns("TestFacilityID")
            Me.columnReferenceID = MyBase.Columns("ReferenceID")
            Me.columnTestFacilityType = MyBase.Columns("TestFacilityType")
            Me.columnTestFacilityLocation = MyBase.Columns("TestFacilityLocation")
            Me._columnVolume__m_3_ = MyBase.Columns("Volume (m^3)")
            Me._columnFloor_Area__m_2_ = MyBase.Columns("Floor Area (m^2)")
            Me._columnCeiling_Height__m_ = MyBase.Columns("Ceiling Height (m)")
            Me._columnArea_Volume_Ratio__1_m_ = MyBase.Columns("Area/Volume Ratio (1/m)")
            Me.columnTestFacilityDescription = MyBase.Columns("TestFacilityDescription")
            Me.columnMixing_Mechanism = MyBase.Columns("Mixing Mechanism")
            Me.columnNotes = MyBase.Columns("Notes")
        End Sub
        
    End Class
    
End Class
