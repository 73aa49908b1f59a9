Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Combustion_Source_StrengthDataSet = New Combustion_Source_StrengthDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Appliance_SpecsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Appliance_SpecsRow)
        
        Private columnApp_ID As Global.System.Data.DataColumn
        
        Private columnAppliance_Name As Global.System.Data.DataColumn
        
        Private columnCombustion_Type As Global.System.Data.DataColumn
        
        Private columnFuel_Type As Global.System.Data.DataColumn
        
        Private columnWood_Type As Global.System.Data.DataColumn
        
        Private _columnMax_Fuel_input_rating__kJ_h_ As Global.System.Data.DataColumn
        
        Private columnNumber_Of_Burners As Global.System.Data.DataColumn
        
        Private columnBurner_Material As Global.System.Data.DataColumn
        
        Private columnBurner_Ports As Global.System.Data.DataColumn
        
        Private columnDamper_Control As Global.System.Data.DataColumn
        
        Private columnAir_Shutter As Global.System.Data.DataColumn
        
        Private columnRadiant_Element As Global.System.Data.DataColumn
        
        Private columnAge_of_Apppliance As Global.System.Data.DataColumn
        
        Private columnVent_status As Global.System.Data.DataColumn
        
        Private columnWick_Material As Global.System.Data.DataColumn
        
        Private columnGrate As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnType_ID As Global.System.Data.DataColumn
        
        Private columnFac_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Appliance Specs"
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
        Public ReadOnly Property App_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Appliance_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppliance_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Combustion_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombustion_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fuel_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuel_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Wood_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWood_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Max_Fuel_input_rating__kJ_h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMax_Fuel_input_rating__kJ_h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Number_Of_BurnersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_Of_Burners
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Burner_MaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBurner_Material
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Burner_PortsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBurner_Ports
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Damper_ControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDamper_Control
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Air_ShutterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAir_Shutter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Radiant_ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadiant_Element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age_of_AppplianceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge_of_Apppliance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Vent_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVent_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Wick_MaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWick_Material
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrate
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
        Public ReadOnly Property Type_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fac_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFac_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Appliance_SpecsRow
            Get
                Return CType(Me.Rows(index),Appliance_SpecsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Appliance_SpecsRowChanging As Appliance_SpecsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Appliance_SpecsRowChanged As Appliance_SpecsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Appliance_SpecsRowDeleting As Appliance_SpecsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Appliance_SpecsRowDeleted As Appliance_SpecsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAppliance_SpecsRow(ByVal row As Appliance_SpecsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAppliance_SpecsRow( _
                    ByVal Appliance_Name As String,  _
                    ByVal Combustion_Type As String,  _
                    ByVal Fuel_Type As String,  _
                    ByVal Wood_Type As String,  _
                    ByVal _Max_Fuel_input_rating__kJ_h_ As Single,  _
                    ByVal Number_Of_Burners As Integer,  _
                    ByVal Burner_Material As String,  _
                    ByVal Burner_Ports As String,  _
                    ByVal Damper_Control As Boolean,  _
                    ByVal Air_Shutter As Boolean,  _
                    ByVal Radiant_Element As String,  _
                    ByVal Age_of_Apppliance As Single,  _
                    ByVal Vent_status As Boolean,  _
                    ByVal Wick_Material As String,  _
                    ByVal Grate As Boolean,  _
                    ByVal Notes As String,  _
                    ByVal parentTypeRowByTypeAppliance_Specs As TypeRow,  _
                    ByVal parentFacility_SpecsRowByFacility_SpecsAppliance_Specs As Facility_SpecsRow) As Appliance_SpecsRow
            Dim rowAppliance_SpecsRow As Appliance_SpecsRow = CType(Me.NewRow,Appliance_SpecsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Appliance_Name, Combustion_Type, Fuel_Type, Wood_Type, _Max_Fuel_input_rating__kJ_h_, Number_Of_Burners, Burner_Material, Burner_Ports, Damper_Control, Air_Shutter, Radiant_Element, Age_of_Apppliance, Vent_status, Wick_Material, Grate, Notes, Nothing, Nothing}
            If (Not (parentTypeRowByTypeAppliance_Specs) Is Nothing) Then
                columnValuesArray(17) = parentTypeRowByTypeAppliance_Specs(0)
            End If
            If (Not (parentFacility_SpecsRowByFacility_SpecsAppliance_Specs) Is Nothing) Then
                columnValuesArray(18) = parentFacility_SpecsRowByFacility_SpecsAppliance_Specs(0)
            End If
            rowAppliance_SpecsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAppliance_SpecsRow)
            Return rowAppliance_SpecsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByApp_ID(ByVal App_ID As Integer) As Appliance_SpecsRow
            Return CType(Me.Rows.Find(New Object() {App_ID}),Appliance_SpecsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Appliance_SpecsDataTable = CType(MyBase.Clone,Appliance_SpecsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Appliance_SpecsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnApp_ID = MyBase.Columns("App_ID")
            Me.columnAppliance_Name = MyBase.Columns("Appliance Name")
            Me.columnCombustion_Type = MyBase.Columns("Combustion Type")
            Me.columnFuel_Type = MyBase.Columns("Fuel Type")
            Me.columnWood_Type = MyBase.Columns("Wood Type")
            Me._columnMax_Fuel_input_rating__kJ_h_ = MyBase.Columns("Max Fuel input rating (kJ/h)")
            Me.columnNumber_Of_Burners = MyBase.Columns("Number Of Burners")
            Me.columnBurner_Material = MyBase.Columns("Burner Material")
            Me.columnBurner_Ports = MyBase.Columns("Burner Ports")
            Me.columnDamper_Control = MyBase.Columns("Damper Control")
            Me.columnAir_Shutter = MyBase.Columns("Air Shutter")
            Me.columnRadiant_Element = MyBase.Columns("Radiant Element")
            Me.columnAge_of_Apppliance = MyBase.Columns("Age of Apppliance")
            Me.columnVent_status = MyBase.Columns("Vent status")
            Me.columnWick_Material = MyBase.Columns("Wick Material")
            Me.columnGrate = MyBase.Columns("Grate")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnType_ID = MyBase.Columns("Type_ID")
            Me.columnFac_ID = MyBase.Columns("Fac_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnApp_ID = New Global.System.Data.DataColumn("App_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_ID)
            Me.columnAppliance_Name = New Global.System.Data.DataColumn("Appliance Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppliance_Name)
            Me.columnCombustion_Type = New Global.System.Data.DataColumn("Combustion Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombustion_Type)
            Me.columnFuel_Type = New Global.System.Data.DataColumn("Fuel Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuel_Type)
            Me.columnWood_Type = New Global.System.Data.DataColumn("Wood Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWood_Type)
            Me._columnMax_Fuel_input_rating__kJ_h_ = New Global.System.Data.DataColumn("Max Fuel input rating (kJ/h)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMax_Fuel_input_rating__kJ_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMax_Fuel_input_rating__kJ_h_")
            Me._columnMax_Fuel_input_rating__kJ_h_.ExtendedProperties.Add("Generator_UserColumnName", "Max Fuel input rating (kJ/h)")
            MyBase.Columns.Add(Me._columnMax_Fuel_input_rating__kJ_h_)
            Me.columnNumber_Of_Burners = New Global.System.Data.DataColumn("Number Of Burners", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_Of_Burners)
            Me.columnBurner_Material = New Global.System.Data.DataColumn("Burner Material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBurner_Material)
            Me.columnBurner_Ports = New Global.System.Data.DataColumn("Burner Ports", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBurner_Ports)
            Me.columnDamper_Control = New Global.System.Data.DataColumn("Damper Control", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDamper_Control)
            Me.columnAir_Shutter = New Global.System.Data.DataColumn("Air Shutter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAir_Shutter)
            Me.columnRadiant_Element = New Global.System.Data.DataColumn("Radiant Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadiant_Element)
            Me.columnAge_of_Apppliance = New Global.System.Data.DataColumn("Age of Apppliance", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge_of_Apppliance)
            Me.columnVent_status = New Global.System.Data.DataColumn("Vent status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVent_status)
            Me.columnWick_Material = New Global.System.Data.DataColumn("Wick Material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWick_Material)
            Me.columnGrate = New Global.System.Data.DataColumn("Grate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrate)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnType_ID = New Global.System.Data.DataColumn("Type_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_ID)
            Me.columnFac_ID = New Global.System.Data.DataColumn("Fac_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFac_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnApp_ID}, true))
            Me.columnApp_ID.AutoIncrement = true
            Me.columnApp_ID.AutoIncrementSeed = -1
            Me.columnApp_ID.AutoIncrementStep = -1
            Me.columnApp_ID.AllowDBNull = false
            Me.columnApp_ID.Unique = true
            Me.columnAppliance_Name.MaxLength = 100
            Me.columnCombustion_Type.MaxLength = 50
            Me.columnFuel_Type.MaxLength = 50
            Me.columnWood_Type.MaxLength = 50
            Me.columnBurner_Material.MaxLength = 50
            Me.columnBurner_Ports.MaxLength = 50
            Me.columnRadiant_Element.MaxLength = 50
            Me.columnWick_Material.MaxLength = 50
            Me.columnNotes.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAppliance_SpecsRow() As Appliance_SpecsRow
            Return CType(Me.NewRow,Appliance_SpecsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Appliance_SpecsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Appliance_SpecsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Appliance_SpecsRowChangedEvent) Is Nothing) Then
                RaiseEvent Appliance_SpecsRowChanged(Me, New Appliance_SpecsRowChangeEvent(CType(e.Row,Appliance_SpecsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Appliance_SpecsRowChangingEvent) Is Nothing) Then
                RaiseEvent Appliance_SpecsRowChanging(Me, New Appliance_SpecsRowChangeEvent(CType(e.Row,Appliance_SpecsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Appliance_SpecsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Appliance_SpecsRowDeleted(Me, New Appliance_SpecsRowChangeEvent(CType(e.Row,Appliance_SpecsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Appliance_SpecsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Appliance_SpecsRowDeleting(Me, New Appliance_SpecsRowChangeEvent(CType(e.Row,Appliance_SpecsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAppliance_SpecsRow(ByVal row As Appliance_SpecsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
