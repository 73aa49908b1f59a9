Option Strict Off
Option Explicit On

Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Facility_SpecsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Facility_SpecsRow)
        
        Private columnFac_ID As Global.System.Data.DataColumn
        
        Private columnTest_Facility_Name As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnFacility_Construction_Material As Global.System.Data.DataColumn
        
        Private columnAir_Supply As Global.System.Data.DataColumn
        
        Private _columnFacility_Airflow_Rate__m_3_h_ As Global.System.Data.DataColumn
        
        Private columnFacility_Pressure As Global.System.Data.DataColumn
        
        Private columnAltitude As Global.System.Data.DataColumn
        
        Private _columnInternal_Surface_Area__m_2_ As Global.System.Data.DataColumn
        
        Private columnTypes_of_Surfaces As Global.System.Data.DataColumn
        
        Private _columnVolume__m_3_ As Global.System.Data.DataColumn
        
        Private _columnFloor_Area__m_2_ As Global.System.Data.DataColumn
        
        Private _columnArea_Volume_ratio__1_m_ As Global.System.Data.DataColumn
        
        Private columnType_of_Mixing_Fans As Global.System.Data.DataColumn
        
        Private columnType_of_Air_Cleaning_devices As Global.System.Data.DataColumn
        
        Private columnSampling_Locations As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnReference_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Type_of_Air_Cleaning_devicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_of_Air_Cleaning_devices
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sampling_LocationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampling_Locations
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
        Public ReadOnly Property Reference_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Facility_SpecsRow
            Get
                Return CType(Me.Rows(index),Facility_SpecsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Facility_SpecsRowChanging As Facility_SpecsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Facility_SpecsRowChanged As Facility_SpecsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Facility_SpecsRowDeleting As Facility_SpecsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Facility_SpecsRowDeleted As Facility_SpecsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFacility_SpecsRow(ByVal row As Facility_SpecsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFacility_SpecsRow(ByVal Test_Facility_Name As String, ByVal Type As String, ByVal Facility_Construction_Material As String, ByVal Air_Supply As String, ByVal _Facility_Airflow_Rate__m_3_h_ As Double, ByVal Facility_Pressure As String, ByVal Altitude As String, ByVal _Internal_Surface_Area__m_2_ As Double, ByVal Types_of_Surfaces As String, ByVal _Volume__m_3_ As Double, ByVal _Floor_Area__m_2_ As Double, ByVal _Area_Volume_ratio__1_m_ As Double, ByVal Type_of_Mixing_Fans As String, ByVal Type_of_Air_Cleaning_devices As String, ByVal Sampling_Locations As String, ByVal Notes As String, ByVal parentReferenceRowByReferenceFacility_Specs As ReferenceRow) As Facility_SpecsRow
            Dim rowFacility_SpecsRow As Facility_SpecsRow = CType(Me.NewRow,Facility_SpecsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Test_Facility_Name, Type, Facility_Construction_Material, Air_Supply, _Facility_Airflow_Rate__m_3_h_, Facility_Pressure, Altitude, _Internal_Surface_Area__m_2_, Types_of_Surfaces, _Volume__m_3_, _Floor_Area__m_2_, _Area_Volume_ratio__1_m_, Type_of_Mixing_Fans, Type_of_Air_Cleaning_devices, Sampling_Locations, Notes, Nothing}
            If (Not (parentReferenceRowByReferenceFacility_Specs) Is Nothing) Then
                columnValuesArray(17) = parentReferenceRowByReferenceFacility_Specs(0)
            End If
            rowFacility_SpecsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacility_SpecsRow)
            Return rowFacility_SpecsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFac_ID(ByVal Fac_ID As Integer) As Facility_SpecsRow
            Return CType(Me.Rows.Find(New Object() {Fac_ID}),Facility_SpecsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Facility_SpecsDataTable = CType(MyBase.Clone,Facility_SpecsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Facility_SpecsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFac_ID = MyBase.Columns("Fac_ID")
            Me.columnTest_Facility_Name = MyBase.Columns("Test Facility Name")
            Me.columnType = MyBase.Columns("Type")
            Me.columnFacility_Construction_Material = MyBase.Columns("Facility Construction Material")
            Me.columnAir_Supply = MyBase.Columns("Air Supply")
            Me._columnFacility_Airflow_Rate__m_3_h_ = MyBase.Columns("Facility Airflow Rate (m^3/h)")
            Me.columnFacility_Pressure = MyBase.Columns("Facility Pressure")
            Me.columnAltitude = MyBase.Columns("Altitude")
            Me._columnInternal_Surface_Area__m_2_ = MyBase.Columns("Internal Surface Area (m^2)")
            Me.columnTypes_of_Surfaces = MyBase.Columns("Types of Surfaces")
            Me._columnVolume__m_3_ = MyBase.Columns("Volume (m^3)")
            Me._columnFloor_Area__m_2_ = MyBase.Columns("Floor Area (m^2)")
            Me._columnArea_Volume_ratio__1_m_ = MyBase.Columns("Area/Volume ratio (1/m)")
            Me.columnType_of_Mixing_Fans = MyBase.Columns("Type of Mixing Fans")
            Me.columnType_of_Air_Cleaning_devices = MyBase.Columns("Type of Air Cleaning devices")
            Me.columnSampling_Locations = MyBase.Columns("Sampling Locations")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnReference_ID = MyBase.Columns("Reference ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFac_ID = New Global.System.Data.DataColumn("Fac_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFac_ID)
            Me.columnTest_Facility_Name = New Global.System.Data.DataColumn("Test Facility Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Facility_Name)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnFacility_Construction_Material = New Global.System.Data.DataColumn("Facility Construction Material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacility_Construction_Material)
            Me.columnAir_Supply = New Global.System.Data.DataColumn("Air Supply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAir_Supply)
            Me._columnFacility_Airflow_Rate__m_3_h_ = New Global.System.Data.DataColumn("Facility Airflow Rate (m^3/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFacility_Airflow_Rate__m_3_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFacility_Airflow_Rate__m_3_h_")
            Me._columnFacility_Airflow_Rate__m_3_h_.ExtendedProperties.Add("Generator_UserColumnName", "Facility Airflow Rate (m^3/h)")
            MyBase.Columns.Add(Me._columnFacility_Airflow_Rate__m_3_h_)
            Me.columnFacility_Pressure = New Global.System.Data.DataColumn("Facility Pressure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacility_Pressure)
            Me.columnAltitude = New Global.System.Data.DataColumn("Altitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltitude)
            Me._columnInternal_Surface_Area__m_2_ = New Global.System.Data.DataColumn("Internal Surface Area (m^2)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnInternal_Surface_Area__m_2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnInternal_Surface_Area__m_2_")
            Me._columnInternal_Surface_Area__m_2_.ExtendedProperties.Add("Generator_UserColumnName", "Internal Surface Area (m^2)")
            MyBase.Columns.Add(Me._columnInternal_Surface_Area__m_2_)
            Me.columnTypes_of_Surfaces = New Global.System.Data.DataColumn("Types of Surfaces", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypes_of_Surfaces)
            Me._columnVolume__m_3_ = New Global.System.Data.DataColumn("Volume (m^3)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnVolume__m_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnVolume__m_3_")
            Me._columnVolume__m_3_.ExtendedProperties.Add("Generator_UserColumnName", "Volume (m^3)")
            MyBase.Columns.Add(Me._columnVolume__m_3_)
            Me._columnFloor_Area__m_2_ = New Global.System.Data.DataColumn("Floor Area (m^2)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFloor_Area__m_2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFloor_Area__m_2_")
            Me._columnFloor_Area__m_2_.ExtendedProperties.Add("Generator_UserColumnName", "Floor Area (m^2)")
            MyBase.Columns.Add(Me._columnFloor_Area__m_2_)
            Me._columnArea_Volume_ratio__1_m_ = New Global.System.Data.DataColumn("Area/Volume ratio (1/m)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnArea_Volume_ratio__1_m_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnArea_Volume_ratio__1_m_")
            Me._columnArea_Volume_ratio__1_m_.ExtendedProperties.Add("Generator_UserColumnName", "Area/Volume ratio (1/m)")
            MyBase.Columns.Add(Me._columnArea_Volume_ratio__1_m_)
            Me.columnType_of_Mixing_Fans = New Global.System.Data.DataColumn("Type of Mixing Fans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_of_Mixing_Fans)
            Me.columnType_of_Air_Cleaning_devices = New Global.System.Data.DataColumn("Type of Air Cleaning devices", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_of_Air_Cleaning_devices)
            Me.columnSampling_Locations = New Global.System.Data.DataColumn("Sampling Locations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampling_Locations)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnReference_ID = New Global.System.Data.DataColumn("Reference ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFac_ID}, true))
            Me.columnFac_ID.AutoIncrement = true
            Me.columnFac_ID.AutoIncrementSeed = -1
            Me.columnFac_ID.AutoIncrementStep = -1
            Me.columnFac_ID.AllowDBNull = false
            Me.columnFac_ID.Unique = true
            Me.columnTest_Facility_Name.MaxLength = 100
            Me.columnType.MaxLength = 50
            Me.columnFacility_Construction_Material.MaxLength = 50
            Me.columnAir_Supply.MaxLength = 50
            Me.columnFacility_Pressure.MaxLength = 50
            Me.columnAltitude.MaxLength = 50
            Me.columnTypes_of_Surfaces.MaxLength = 536870910
            Me.columnType_of_Mixing_Fans.MaxLength = 536870910
            Me.columnType_of_Air_Cleaning_devices.MaxLength = 536870910
            Me.columnSampling_Locations.MaxLength = 536870910
            Me.columnNotes.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFacility_SpecsRow() As Facility_SpecsRow
            Return CType(Me.NewRow,Facility_SpecsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Facility_SpecsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Facility_SpecsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Facility_SpecsRowChangedEvent) Is Nothing) Then
                RaiseEvent Facility_SpecsRowChanged(Me, New Facility_SpecsRowChangeEvent(CType(e.Row,Facility_SpecsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Facility_SpecsRowChangingEvent) Is Nothing) Then
                RaiseEvent Facility_SpecsRowChanging(Me, New Facility_SpecsRowChangeEvent(CType(e.Row,Facility_SpecsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Facility_SpecsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Facility_SpecsRowDeleted(Me, New Facility_SpecsRowChangeEvent(CType(e.Row,Facility_SpecsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Facility_SpecsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Facility_SpecsRowDeleting(Me, New Facility_SpecsRowChangeEvent(CType(e.Row,Facility_SpecsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFacility_SpecsRow(ByVal row As Facility_SpecsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Combustion_Source_StrengthDataSet = New Combustion_Source_StrengthDataSet()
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
            attribute2.FixedValue = "Facility_SpecsDataTable"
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
        
        Private columnRef_ID As Global.System.Data.DataColumn
        
        Private columnAuthors As Global.System.Data.DataColumn
        
        Private columnPublication_Year As Global.System.Data.DataColumn
        
        Private columnJournal_Name As Global.System.Data.DataColumn
        
        Private columnDegree_of_Reference As Global.System.Data.DataColumn
        
        Private columnReference_Abbreviation As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property Ref_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef_ID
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
        Public ReadOnly Property Publication_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublication_Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Journal_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Degree_of_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegree_of_Reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reference_AbbreviationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_Abbreviation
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
        
    End Class
    
End Class
