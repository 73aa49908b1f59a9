Partial Public Class Particle_DepositionDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Deposition_ParameterDataTable
        Inherits Global.System.Data.TypedTableBase(Of Deposition_ParameterRow)
        
        Private columnDepositionParameterID As Global.System.Data.DataColumn
        
        Private columnTestCondID As Global.System.Data.DataColumn
        
        Private columnParticleID As Global.System.Data.DataColumn
        
        Private _columnTotal_Decay_Rate__1_h_ As Global.System.Data.DataColumn
        
        Private _columnAir_Change_Rate__1_h_ As Global.System.Data.DataColumn
        
        Private _columnDepositionVelocity__m_h_ As Global.System.Data.DataColumn
        
        Private _columnStandard_Deviation_Velocity__m_h_ As Global.System.Data.DataColumn
        
        Private _columnDepositionRate__1_h_ As Global.System.Data.DataColumn
        
        Private _columnStandard_Deviation__1_h_ As Global.System.Data.DataColumn
        
        Private _columnStandard_Error__1_h_ As Global.System.Data.DataColumn
        
        Private columnNumber_of_Experiments As Global.System.Data.DataColumn
        
        Private columnParticle_Analysis_Method As Global.System.Data.DataColumn
        
        Private columnMethod_of_Determination_of_Deposition_Parameters As Global.System.Data.DataColumn
        
        Private _columnmaximum_initial_concentration____cm_3_ As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Deposition_ParameterRow
            Get
                Return CType(Me.Rows(index),Deposition_ParameterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Deposition_ParameterRowChanging As Deposition_ParameterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Deposition_ParameterRowChanged As Deposition_ParameterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Deposition_ParameterRowDeleting As Deposition_ParameterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Deposition_ParameterRowDeleted As Deposition_ParameterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDeposition_ParameterRow(ByVal row As Deposition_ParameterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDeposition_ParameterRow(ByVal parentTest_ConditionsRowByTest_ConditionsDeposition_Parameter As Test_ConditionsRow, ByVal parentParticleRowByParticleDeposition_Parameter As ParticleRow, ByVal _Total_Decay_Rate__1_h_ As Double, ByVal _Air_Change_Rate__1_h_ As Double, ByVal _DepositionVelocity__m_h_ As Double, ByVal _Standard_Deviation_Velocity__m_h_ As Double, ByVal _DepositionRate__1_h_ As Double, ByVal _Standard_Deviation__1_h_ As Double, ByVal _Standard_Error__1_h_ As Double, ByVal Number_of_Experiments As Integer, ByVal Particle_Analysis_Method As String, ByVal Method_of_Determination_of_Deposition_Parameters As String, ByVal _maximum_initial_concentration____cm_3_ As Integer, ByVal Notes As String) As Deposition_ParameterRow
            Dim rowDeposition_ParameterRow As Deposition_ParameterRow = CType(Me.NewRow,Deposition_ParameterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, _Total_Decay_Rate__1_h_, _Air_Change_Rate__1_h_, _DepositionVelocity__m_h_, _Standard_Deviation_Velocity__m_h_, _DepositionRate__1_h_, _Standard_Deviation__1_h_, _Standard_Error__1_h_, Number_of_Experiments, Particle_Analysis_Method, Method_of_Determination_of_Deposition_Parameters, _maximum_initial_concentration____cm_3_, Notes}
            If (Not (parentTest_ConditionsRowByTest_ConditionsDeposition_Parameter) Is Nothing) Then
                columnValuesArray(1) = parentTest_ConditionsRowByTest_ConditionsDeposition_Parameter(0)
            End If
            If (Not (parentParticleRowByParticleDeposition_Parameter) Is Nothing) Then
                columnValuesArray(2) = parentParticleRowByParticleDeposition_Parameter(0)
            End If
            rowDeposition_ParameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeposition_ParameterRow)
            Return rowDeposition_ParameterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDepositionParameterID(ByVal DepositionParameterID As Integer) As Deposition_ParameterRow
            Return CType(Me.Rows.Find(New Object() {DepositionParameterID}),Deposition_ParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Deposition_ParameterDataTable = CType(MyBase.Clone,Deposition_ParameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Deposition_ParameterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDepositionParameterID = MyBase.Columns("DepositionParameterID")
            Me.columnTestCondID = MyBase.Columns("TestCondID")
            Me.columnParticleID = MyBase.Columns("ParticleID")
            Me._columnTotal_Decay_Rate__1_h_ = MyBase.Columns("Total Decay Rate (1/h)")
            Me._columnAir_Change_Rate__1_h_ = MyBase.Columns("Air Change Rate (1/h)")
            Me._columnDepositionVelocity__m_h_ = MyBase.Columns("DepositionVelocity (m/h)")
            Me._columnStandard_Deviation_Velocity__m_h_ = MyBase.Columns("Standard Deviation Velocity (m/h)")
            Me._columnDepositionRate__1_h_ = MyBase.Columns("DepositionRate (1/h)")
            Me._columnStandard_Deviation__1_h_ = MyBase.Columns("Standard Deviation (1/h)")
            Me._columnStandard_Error__1_h_ = MyBase.Columns("Standard Error (1/h)")
            Me.columnNumber_of_Experiments = MyBase.Columns("Number of Experiments")
            Me.columnParticle_Analysis_Method = MyBase.Columns("Particle Analysis Method")
            Me.columnMethod_of_Determination_of_Deposition_Parameters = MyBase.Columns("Method of Determination of Deposition Parameters")
            Me._columnmaximum_initial_concentration____cm_3_ = MyBase.Columns("maximum initial concentration (#/cm^3)")
            Me.columnNotes = MyBase.Columns("Notes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDepositionParameterID = New Global.System.Data.DataColumn("DepositionParameterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositionParameterID)
            Me.columnTestCondID = New Global.System.Data.DataColumn("TestCondID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestCondID)
            Me.columnParticleID = New Global.System.Data.DataColumn("ParticleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticleID)
            Me._columnTotal_Decay_Rate__1_h_ = New Global.System.Data.DataColumn("Total Decay Rate (1/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTotal_Decay_Rate__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTotal_Decay_Rate__1_h_")
            Me._columnTotal_Decay_Rate__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Total Decay Rate (1/h)")
            MyBase.Columns.Add(Me._columnTotal_Decay_Rate__1_h_)
            Me._columnAir_Change_Rate__1_h_ = New Global.System.Data.DataColumn("Air Change Rate (1/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAir_Change_Rate__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAir_Change_Rate__1_h_")
            Me._columnAir_Change_Rate__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Air Change Rate (1/h)")
            MyBase.Columns.Add(Me._columnAir_Change_Rate__1_h_)
            Me._columnDepositionVelocity__m_h_ = New Global.System.Data.DataColumn("DepositionVelocity (m/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDepositionVelocity__m_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDepositionVelocity__m_h_")
            Me._columnDepositionVelocity__m_h_.ExtendedProperties.Add("Generator_UserColumnName", "DepositionVelocity (m/h)")
            MyBase.Columns.Add(Me._columnDepositionVelocity__m_h_)
            Me._columnStandard_Deviation_Velocity__m_h_ = New Global.System.Data.DataColumn("Standard Deviation Velocity (m/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnStandard_Deviation_Velocity__m_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnStandard_Deviation_Velocity__m_h_")
            Me._columnStandard_Deviation_Velocity__m_h_.ExtendedProperties.Add("Generator_UserColumnName", "Standard Deviation Velocity (m/h)")
            MyBase.Columns.Add(Me._columnStandard_Deviation_Velocity__m_h_)
            Me._columnDepositionRate__1_h_ = New Global.System.Data.DataColumn("DepositionRate (1/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDepositionRate__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDepositionRate__1_h_")
            Me._columnDepositionRate__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "DepositionRate (1/h)")
            MyBase.Columns.Add(Me._columnDepositionRate__1_h_)
            Me._columnStandard_Deviation__1_h_ = New Global.System.Data.DataColumn("Standard Deviation (1/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnStandard_Deviation__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnStandard_Deviation__1_h_")
            Me._columnStandard_Deviation__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Standard Deviation (1/h)")
            MyBase.Columns.Add(Me._columnStandard_Deviation__1_h_)
            Me._columnStandard_Error__1_h_ = New Global.System.Data.DataColumn("Standard Error (1/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnStandard_Error__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnStandard_Error__1_h_")
            Me._columnStandard_Error__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Standard Error (1/h)")
            MyBase.Columns.Add(Me._columnStandard_Error__1_h_)
            Me.columnNumber_of_Experiments = New Global.System.Data.DataColumn("Number of Experiments", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_Experiments)
            Me.columnParticle_Analysis_Method = New Global.System.Data.DataColumn("Particle Analysis Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticle_Analysis_Method)
            Me.columnMethod_of_Determination_of_Deposition_Parameters = New Global.System.Data.DataColumn("Method of Determination of Deposition Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_of_Determination_of_Deposition_Parameters)
            Me._columnmaximum_initial_concentration____cm_3_ = New Global.System.Data.DataColumn("maximum initial concentration (#/cm^3)", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnmaximum_initial_concentration____cm_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnmaximum_initial_concentration____cm_3_")
            Me._columnmaximum_initial_concentration____cm_3_.ExtendedProperties.Add("Generator_UserColumnName", "maximum initial concentration (#/cm^3)")
            MyBase.Columns.Add(Me._columnmaximum_initial_concentration____cm_3_)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDepositionParameterID}, true))
            Me.columnDepositionParameterID.AutoIncrement = true
            Me.columnDepositionParameterID.AutoIncrementSeed = -1
            Me.columnDepositionParameterID.AutoIncrementStep = -1
            Me.columnDepositionParameterID.AllowDBNull = false
            Me.columnDepositionParameterID.Unique = true
            Me.columnTestCondID.MaxLength = 50
            Me.columnParticleID.MaxLength = 50
            Me.columnParticle_Analysis_Method.MaxLength = 255
            Me.columnMethod_of_Determination_of_Deposition_Parameters.MaxLength = 50
            Me.columnNotes.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDeposition_ParameterRow() As Deposition_ParameterRow
            Return CType(Me.NewRow,Deposition_ParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Deposition_ParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Deposition_ParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Deposition_ParameterRowChanged(Me, New Deposition_ParameterRowChangeEvent(CType(e.Row,Deposition_ParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Deposition_ParameterRowChanging(Me, New Deposition_ParameterRowChangeEvent(CType(e.Row,Deposition_ParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Deposition_ParameterRowDeleted(Me, New Deposition_ParameterRowChangeEvent(CType(e.Row,Deposition_ParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Deposition_ParameterRowDeleting(Me, New Deposition_ParameterRowChangeEvent(CType(e.Row,Deposition_ParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDeposition_ParameterRow(ByVal row As Deposition_ParameterRow)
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
            attribute2.FixedValue = "Deposition_ParameterDataTable"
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
    Partial Public Class ParticleDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParticleRow)
        
        Private columnParticleID As Global.System.Data.DataColumn
        
        Private _columnMean_Diameter__um_ As Global.System.Data.DataColumn
        
        Private _columnMedian_Diameter__um_ As Global.System.Data.DataColumn
        
        Private _columnRangeMin__um_ As Global.System.Data.DataColumn
        
        Private _columnRangeMax__um_ As Global.System.Data.DataColumn
        
        Private _columnMean_Volume__um_3_ As Global.System.Data.DataColumn
        
        Private _columnMedianVol__um_3_ As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Particle"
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
        Public ReadOnly Property ParticleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Mean_Diameter__um_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMean_Diameter__um_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Median_Diameter__um_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMedian_Diameter__um_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _RangeMin__um_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnRangeMin__um_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _RangeMax__um_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnRangeMax__um_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Mean_Volume__um_3_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMean_Volume__um_3_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _MedianVol__um_3_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMedianVol__um_3_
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParticleRow
            Get
                Return CType(Me.Rows(index),ParticleRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ParticleRowChanging As ParticleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ParticleRowChanged As ParticleRowChangeEventHandler
        
    End Class
    
End Class
