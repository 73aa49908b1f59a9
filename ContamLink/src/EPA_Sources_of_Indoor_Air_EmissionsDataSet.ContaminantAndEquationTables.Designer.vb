Option Strict Off
Option Explicit On

Partial Public Class EPA_Sources_of_Indoor_Air_EmissionsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContaminantDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContaminantRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coeff_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeff_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContamDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContamDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Measurement_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasurement_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Number_of_MeasurementsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_Measurements
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Sampling_Period__h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSampling_Period__h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Sample_Volume__m_3_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSample_Volume__m_3_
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContaminantRow
            Get
                Return CType(Me.Rows(index),ContaminantRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContaminantRowChanging As ContaminantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContaminantRowChanged As ContaminantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContaminantRowDeleting As ContaminantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContaminantRowDeleted As ContaminantRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddContaminantRow(ByVal row As ContaminantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddContaminantRow( _
                    ByVal parentETestRowByETestContaminant As ETestRow,  _
                    ByVal parentEquationRowByEquationContaminant As EquationRow,  _
                    ByVal parentPropertyRowByPropertyContaminant As PropertyRow,  _
                    ByVal Max_emission_factor As Single,  _
                    ByVal Max_emission_uncertainty As Single,  _
                    ByVal Min_emission_factor As Single,  _
                    ByVal Min_emission_uncertainty As Single,  _
                    ByVal Median_emission_factor As Single,  _
                    ByVal Median_emission_uncertainty As Single,  _
                    ByVal Mean_emission_factor As Single,  _
                    ByVal Mean_emission_uncertainty As Single,  _
                    ByVal Coeff_1 As Single,  _
                    ByVal Coeff_2 As Single,  _
                    ByVal Coeff_3 As Single,  _
                    ByVal Coeff_4 As Single,  _
                    ByVal Coeff_5 As Single,  _
                    ByVal Coeff_6 As Single,  _
                    ByVal Coeff_7 As Single,  _
                    ByVal Coeff_8 As Single,  _
                    ByVal Coeff_9 As Single,  _
                    ByVal Coeff_10 As Single,  _
                    ByVal ContamDescription As String,  _
                    ByVal Units As String,  _
                    ByVal Measurement_time As String,  _
                    ByVal Number_of_Measurements As String,  _
                    ByVal _Sampling_Period__h_ As String,  _
                    ByVal _Sample_Volume__m_3_ As String,  _
                    ByVal Analytical_Method As String) As ContaminantRow
            Dim rowContaminantRow As ContaminantRow = CType(Me.NewRow,ContaminantRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Max_emission_factor, Max_emission_uncertainty, Min_emission_factor, Min_emission_uncertainty, Median_emission_factor, Median_emission_uncertainty, Mean_emission_factor, Mean_emission_uncertainty, Coeff_1, Coeff_2, Coeff_3, Coeff_4, Coeff_5, Coeff_6, Coeff_7, Coeff_8, Coeff_9, Coeff_10, ContamDescription, Units, Measurement_time, Number_of_Measurements, _Sampling_Period__h_, _Sample_Volume__m_3_, Analytical_Method}
            If (Not (parentETestRowByETestContaminant) Is Nothing) Then
                columnValuesArray(1) = parentETestRowByETestContaminant(0)
            End If
            If (Not (parentEquationRowByEquationContaminant) Is Nothing) Then
                columnValuesArray(2) = parentEquationRowByEquationContaminant(0)
            End If
            If (Not (parentPropertyRowByPropertyContaminant) Is Nothing) Then
                columnValuesArray(3) = parentPropertyRowByPropertyContaminant(0)
            End If
            rowContaminantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContaminantRow)
            Return rowContaminantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByContam_ID(ByVal Contam_ID As Integer) As ContaminantRow
            Return CType(Me.Rows.Find(New Object() {Contam_ID}),ContaminantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContaminantDataTable = CType(MyBase.Clone,ContaminantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContaminantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnContam_ID = MyBase.Columns("Contam_ID")
            Me.columnETest_ID = MyBase.Columns("ETest_ID")
            Me.columnModel_ID = MyBase.Columns("Model_ID")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnMax_emission_factor = MyBase.Columns("Max emission factor")
            Me.columnMax_emission_uncertainty = MyBase.Columns("Max emission uncertainty")
            Me.columnMin_emission_factor = MyBase.Columns("Min emission factor")
            Me.columnMin_emission_uncertainty = MyBase.Columns("Min emission uncertainty")
            Me.columnMedian_emission_factor = MyBase.Columns("Median emission factor")
            Me.columnMedian_emission_uncertainty = MyBase.Columns("Median emission uncertainty")
            Me.columnMean_emission_factor = MyBase.Columns("Mean emission factor")
            Me.columnMean_emission_uncertainty = MyBase.Columns("Mean emission uncertainty")
            Me.columnCoeff_1 = MyBase.Columns("Coeff_1")
            Me.columnCoeff_2 = MyBase.Columns("Coeff_2")
            Me.columnCoeff_3 = MyBase.Columns("Coeff_3")
            Me.columnCoeff_4 = MyBase.Columns("Coeff_4")
            Me.columnCoeff_5 = MyBase.Columns("Coeff_5")
            Me.columnCoeff_6 = MyBase.Columns("Coeff_6")
            Me.columnCoeff_7 = MyBase.Columns("Coeff_7")
            Me.columnCoeff_8 = MyBase.Columns("Coeff_8")
            Me.columnCoeff_9 = MyBase.Columns("Coeff_9")
            Me.columnCoeff_10 = MyBase.Columns("Coeff_10")
            Me.columnContamDescription = MyBase.Columns("ContamDescription")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnMeasurement_time = MyBase.Columns("Measurement time")
            Me.columnNumber_of_Measurements = MyBase.Columns("Number of Measurements")
            Me._columnSampling_Period__h_ = MyBase.Columns("Sampling Period (h)")
            Me._columnSample_Volume__m_3_ = MyBase.Columns("Sample Volume (m^3)")
            Me.columnAnalytical_Method = MyBase.Columns("Analytical Method")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnContam_ID = New Global.System.Data.DataColumn("Contam_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContam_ID)
            Me.columnETest_ID = New Global.System.Data.DataColumn("ETest_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETest_ID)
            Me.columnModel_ID = New Global.System.Data.DataColumn("Model_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel_ID)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnMax_emission_factor = New Global.System.Data.DataColumn("Max emission factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_emission_factor)
            Me.columnMax_emission_uncertainty = New Global.System.Data.DataColumn("Max emission uncertainty", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_emission_uncertainty)
            Me.columnMin_emission_factor = New Global.System.Data.DataColumn("Min emission factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin_emission_factor)
            Me.columnMin_emission_uncertainty = New Global.System.Data.DataColumn("Min emission uncertainty", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin_emission_uncertainty)
            Me.columnMedian_emission_factor = New Global.System.Data.DataColumn("Median emission factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedian_emission_factor)
            Me.columnMedian_emission_uncertainty = New Global.System.Data.DataColumn("Median emission uncertainty", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedian_emission_uncertainty)
            Me.columnMean_emission_factor = New Global.System.Data.DataColumn("Mean emission factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMean_emission_factor)
            Me.columnMean_emission_uncertainty = New Global.System.Data.DataColumn("Mean emission uncertainty", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMean_emission_uncertainty)
            Me.columnCoeff_1 = New Global.System.Data.DataColumn("Coeff_1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_1)
            Me.columnCoeff_2 = New Global.System.Data.DataColumn("Coeff_2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_2)
            Me.columnCoeff_3 = New Global.System.Data.DataColumn("Coeff_3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_3)
            Me.columnCoeff_4 = New Global.System.Data.DataColumn("Coeff_4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_4)
            Me.columnCoeff_5 = New Global.System.Data.DataColumn("Coeff_5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_5)
            Me.columnCoeff_6 = New Global.System.Data.DataColumn("Coeff_6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_6)
            Me.columnCoeff_7 = New Global.System.Data.DataColumn("Coeff_7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_7)
            Me.columnCoeff_8 = New Global.System.Data.DataColumn("Coeff_8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_8)
            Me.columnCoeff_9 = New Global.System.Data.DataColumn("Coeff_9", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_9)
            Me.columnCoeff_10 = New Global.System.Data.DataColumn("Coeff_10", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_10)
            Me.columnContamDescription = New Global.System.Data.DataColumn("ContamDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContamDescription)
            Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnMeasurement_time = New Global.System.Data.DataColumn("Measurement time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasurement_time)
            Me.columnNumber_of_Measurements = New Global.System.Data.DataColumn("Number of Measurements", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_Measurements)
            Me._columnSampling_Period__h_ = New Global.System.Data.DataColumn("Sampling Period (h)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSampling_Period__h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSampling_Period__h_")
            Me._columnSampling_Period__h_.ExtendedProperties.Add("Generator_UserColumnName", "Sampling Period (h)")
            MyBase.Columns.Add(Me._columnSampling_Period__h_)
            Me._columnSample_Volume__m_3_ = New Global.System.Data.DataColumn("Sample Volume (m^3)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSample_Volume__m_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSample_Volume__m_3_")
            Me._columnSample_Volume__m_3_.ExtendedProperties.Add("Generator_UserColumnName", "Sample Volume (m^3)")
            MyBase.Columns.Add(Me._columnSample_Volume__m_3_)
            Me.columnAnalytical_Method = New Global.System.Data.DataColumn("Analytical Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalytical_Method)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContam_ID}, true))
            Me.columnContam_ID.AutoIncrement = true
            Me.columnContam_ID.AutoIncrementSeed = -1
            Me.columnContam_ID.AutoIncrementStep = -1
            Me.columnContam_ID.AllowDBNull = false
            Me.columnContam_ID.Unique = true
            Me.columnContamDescription.MaxLength = 255
            Me.columnUnits.MaxLength = 50
            Me.columnMeasurement_time.MaxLength = 255
            Me.columnNumber_of_Measurements.MaxLength = 255
            Me._columnSampling_Period__h_.MaxLength = 255
            Me._columnSample_Volume__m_3_.MaxLength = 255
            Me.columnAnalytical_Method.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewContaminantRow() As ContaminantRow
            Return CType(Me.NewRow,ContaminantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContaminantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContaminantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContaminantRowChangedEvent) Is Nothing) Then
                RaiseEvent ContaminantRowChanged(Me, New ContaminantRowChangeEvent(CType(e.Row,ContaminantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContaminantRowChangingEvent) Is Nothing) Then
                RaiseEvent ContaminantRowChanging(Me, New ContaminantRowChangeEvent(CType(e.Row,ContaminantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContaminantRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContaminantRowDeleted(Me, New ContaminantRowChangeEvent(CType(e.Row,ContaminantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContaminantRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContaminantRowDeleting(Me, New ContaminantRowChangeEvent(CType(e.Row,ContaminantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveContaminantRow(ByVal row As ContaminantRow)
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
            attribute2.FixedValue = "ContaminantDataTable"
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
    Partial Public Class EquationDataTable
        Inherits Global.System.Data.TypedTableBase(Of EquationRow)
        
        Private columnEquation_ID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnEquation As Global.System.Data.DataColumn
        
        Private columnNoOfCoef As Global.System.Data.DataColumn
        
        Private columnCoefficient_1 As Global.System.Data.DataColumn
        
        Private columnCoefficient_2 As Global.System.Data.DataColumn
        
        Private columnCoefficient_3 As Global.System.Data.DataColumn
        
        Private columnCoefficient_4 As Global.System.Data.DataColumn
        
        Private columnSource_Model_Type As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Equation"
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
        
    End Class
    
End Class
