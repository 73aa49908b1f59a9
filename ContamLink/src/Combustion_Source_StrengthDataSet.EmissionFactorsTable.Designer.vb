Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Emission_FactorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Emission_FactorsRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Emission_FactorsRow
            Get
                Return CType(Me.Rows(index),Emission_FactorsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Emission_FactorsRowChanging As Emission_FactorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Emission_FactorsRowChanged As Emission_FactorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Emission_FactorsRowDeleting As Emission_FactorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Emission_FactorsRowDeleted As Emission_FactorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEmission_FactorsRow(ByVal row As Emission_FactorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEmission_FactorsRow( _
                    ByVal PM_Size_Fraction As String,  _
                    ByVal Emission_Factor_Units As String,  _
                    ByVal Analytical_Method As String,  _
                    ByVal Uncertainty As Double,  _
                    ByVal Max_Emission_Factor As Double,  _
                    ByVal Max_Emission_Factor_Uncertainty As Double,  _
                    ByVal Min_Emission_Factor As Double,  _
                    ByVal Min_Emission_Factor_Uncertainty As Double,  _
                    ByVal Median_Emission_Factor As Double,  _
                    ByVal Median_Emission_Factor_Uncertainty As Double,  _
                    ByVal Mean_Emission_Factor As Double,  _
                    ByVal Mean_Emission_Factor_Uncertainty As Double,  _
                    ByVal Standard_Deviation As Double,  _
                    ByVal Geometric_Mean As Double,  _
                    ByVal GSD As Double,  _
                    ByVal Coef_1_Value As Double,  _
                    ByVal Units_1 As String,  _
                    ByVal Coef_2_Value As Double,  _
                    ByVal Units_2 As String,  _
                    ByVal Coef_3_Value As Double,  _
                    ByVal Units_3 As String,  _
                    ByVal Coef_4_Value As Double,  _
                    ByVal Units_4 As String,  _
                    ByVal Coef_5_Value As Double,  _
                    ByVal Units_5 As String,  _
                    ByVal Below_Detection_Limit As Boolean,  _
                    ByVal _Measurement_Time__h_ As String,  _
                    ByVal _Sampling_Period__h_ As String,  _
                    ByVal _Sampling_Rate__m_3_h_ As Single,  _
                    ByVal _Sample_Volume__m_3_ As Single,  _
                    ByVal Number_of_Measurements As Integer,  _
                    ByVal Number_of_Replicates As Integer,  _
                    ByVal Notes As String,  _
                    ByVal parentContaminant_PropertiesRowByContam_PropertiesEmission_Factors As Contaminant_PropertiesRow,  _
                    ByVal parentEquationRowByEquationEmission_Factors As EquationRow,  _
                    ByVal parentTest_ConditionsRowByTest_ConditionsEmission_Factors As Test_ConditionsRow,  _
                    ByVal Cross_Check_Number As Integer) As Emission_FactorsRow
            Dim rowEmission_FactorsRow As Emission_FactorsRow = CType(Me.NewRow,Emission_FactorsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PM_Size_Fraction, Emission_Factor_Units, Analytical_Method, Uncertainty, Max_Emission_Factor, Max_Emission_Factor_Uncertainty, Min_Emission_Factor, Min_Emission_Factor_Uncertainty, Median_Emission_Factor, Median_Emission_Factor_Uncertainty, Mean_Emission_Factor, Mean_Emission_Factor_Uncertainty, Standard_Deviation, Geometric_Mean, GSD, Coef_1_Value, Units_1, Coef_2_Value, Units_2, Coef_3_Value, Units_3, Coef_4_Value, Units_4, Coef_5_Value, Units_5, Below_Detection_Limit, _Measurement_Time__h_, _Sampling_Period__h_, _Sampling_Rate__m_3_h_, _Sample_Volume__m_3_, Number_of_Measurements, Number_of_Replicates, Notes, Nothing, Nothing, Nothing, Cross_Check_Number}
            If (Not (parentContaminant_PropertiesRowByContam_PropertiesEmission_Factors) Is Nothing) Then
                columnValuesArray(34) = parentContaminant_PropertiesRowByContam_PropertiesEmission_Factors(0)
            End If
            If (Not (parentEquationRowByEquationEmission_Factors) Is Nothing) Then
                columnValuesArray(35) = parentEquationRowByEquationEmission_Factors(0)
            End If
            If (Not (parentTest_ConditionsRowByTest_ConditionsEmission_Factors) Is Nothing) Then
                columnValuesArray(36) = parentTest_ConditionsRowByTest_ConditionsEmission_Factors(0)
            End If
            rowEmission_FactorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmission_FactorsRow)
            Return rowEmission_FactorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEF_ID(ByVal EF_ID As Integer) As Emission_FactorsRow
            Return CType(Me.Rows.Find(New Object() {EF_ID}),Emission_FactorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Emission_FactorsDataTable = CType(MyBase.Clone,Emission_FactorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Emission_FactorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEF_ID = MyBase.Columns("EF_ID")
            Me.columnPM_Size_Fraction = MyBase.Columns("PM Size Fraction")
            Me.columnEmission_Factor_Units = MyBase.Columns("Emission Factor Units")
            Me.columnAnalytical_Method = MyBase.Columns("Analytical Method")
            Me.columnUncertainty = MyBase.Columns("Uncertainty")
            Me.columnMax_Emission_Factor = MyBase.Columns("Max Emission Factor")
            Me.columnMax_Emission_Factor_Uncertainty = MyBase.Columns("Max Emission Factor Uncertainty")
            Me.columnMin_Emission_Factor = MyBase.Columns("Min Emission Factor")
            Me.columnMin_Emission_Factor_Uncertainty = MyBase.Columns("Min Emission Factor Uncertainty")
            Me.columnMedian_Emission_Factor = MyBase.Columns("Median Emission Factor")
            Me.columnMedian_Emission_Factor_Uncertainty = MyBase.Columns("Median Emission Factor Uncertainty")
            Me.columnMean_Emission_Factor = MyBase.Columns("Mean Emission Factor")
            Me.columnMean_Emission_Factor_Uncertainty = MyBase.Columns("Mean Emission Factor Uncertainty")
            Me.columnStandard_Deviation = MyBase.Columns("Standard Deviation")
            Me.columnGeometric_Mean = MyBase.Columns("Geometric Mean")
            Me.columnGSD = MyBase.Columns("GSD")
            Me.columnCoef_1_Value = MyBase.Columns("Coef 1 Value")
            Me.columnUnits_1 = MyBase.Columns("Units 1")
            Me.columnCoef_2_Value = MyBase.Columns("Coef 2 Value")
            Me.columnUnits_2 = MyBase.Columns("Units 2")
            Me.columnCoef_3_Value = MyBase.Columns("Coef 3 Value")
            Me.columnUnits_3 = MyBase.Columns("Units 3")
            Me.columnCoef_4_Value = MyBase.Columns("Coef 4 Value")
            Me.columnUnits_4 = MyBase.Columns("Units 4")
            Me.columnCoef_5_Value = MyBase.Columns("Coef 5 Value")
            Me.columnUnits_5 = MyBase.Columns("Units 5")
            Me.columnBelow_Detection_Limit = MyBase.Columns("Below Detection Limit")
            Me._columnMeasurement_Time__h_ = MyBase.Columns("Measurement Time (h)")
            Me._columnSampling_Period__h_ = MyBase.Columns("Sampling Period (h)")
            Me._columnSampling_Rate__m_3_h_ = MyBase.Columns("Sampling Rate (m^3/h)")
            Me._columnSample_Volume__m_3_ = MyBase.Columns("Sample Volume (m^3)")
            Me.columnNumber_of_Measurements = MyBase.Columns("Number of Measurements")
            Me.columnNumber_of_Replicates = MyBase.Columns("Number of Replicates")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnProp_ID = MyBase.Columns("Prop_ID")
            Me.columnEqu_ID = MyBase.Columns("Equ_ID")
            Me.columnTestcond_ID = MyBase.Columns("Testcond_ID")
            Me.columnCross_Check_Number = MyBase.Columns("Cross Check Number")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEF_ID = New Global.System.Data.DataColumn("EF_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEF_ID)
            Me.columnPM_Size_Fraction = New Global.System.Data.DataColumn("PM Size Fraction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_Size_Fraction)
            Me.columnEmission_Factor_Units = New Global.System.Data.DataColumn("Emission Factor Units", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmission_Factor_Units)
            Me.columnAnalytical_Method = New Global.System.Data.DataColumn("Analytical Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalytical_Method)
            Me.columnUncertainty = New Global.System.Data.DataColumn("Uncertainty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncertainty)
            Me.columnMax_Emission_Factor = New Global.System.Data.DataColumn("Max Emission Factor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_Emission_Factor)
            Me.columnMax_Emission_Factor_Uncertainty = New Global.System.Data.DataColumn("Max Emission Factor Uncertainty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_Emission_Factor_Uncertainty)
            Me.columnMin_Emission_Factor = New Global.System.Data.DataColumn("Min Emission Factor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin_Emission_Factor)
            Me.columnMin_Emission_Factor_Uncertainty = New Global.System.Data.DataColumn("Min Emission Factor Uncertainty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin_Emission_Factor_Uncertainty)
            Me.columnMedian_Emission_Factor = New Global.System.Data.DataColumn("Median Emission Factor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedian_Emission_Factor)
            Me.columnMedian_Emission_Factor_Uncertainty = New Global.System.Data.DataColumn("Median Emission Factor Uncertainty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedian_Emission_Factor_Uncertainty)
            Me.columnMean_Emission_Factor = New Global.System.Data.DataColumn("Mean Emission Factor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMean_Emission_Factor)
            Me.columnMean_Emission_Factor_Uncertainty = New Global.System.Data.DataColumn("Mean Emission Factor Uncertainty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMean_Emission_Factor_Uncertainty)
            Me.columnStandard_Deviation = New Global.System.Data.DataColumn("Standard Deviation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandard_Deviation)
            Me.columnGeometric_Mean = New Global.System.Data.DataColumn("Geometric Mean", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeometric_Mean)
            Me.columnGSD = New Global.System.Data.DataColumn("GSD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSD)
            Me.columnCoef_1_Value = New Global.System.Data.DataColumn("Coef 1 Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoef_1_Value)
            Me.columnUnits_1 = New Global.System.Data.DataColumn("Units 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits_1)
            Me.columnCoef_2_Value = New Global.System.Data.DataColumn("Coef 2 Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoef_2_Value)
            Me.columnUnits_2 = New Global.System.Data.DataColumn("Units 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits_2)
            Me.columnCoef_3_Value = New Global.System.Data.DataColumn("Coef 3 Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoef_3_Value)
            Me.columnUnits_3 = New Global.System.Data.DataColumn("Units 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits_3)
            Me.columnCoef_4_Value = New Global.System.Data.DataColumn("Coef 4 Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoef_4_Value)
            Me.columnUnits_4 = New Global.System.Data.DataColumn("Units 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits_4)
            Me.columnCoef_5_Value = New Global.System.Data.DataColumn("Coef 5 Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoef_5_Value)
            Me.columnUnits_5 = New Global.System.Data.DataColumn("Units 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits_5)
            Me.columnBelow_Detection_Limit = New Global.System.Data.DataColumn("Below Detection Limit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelow_Detection_Limit)
            Me._columnMeasurement_Time__h_ = New Global.System.Data.DataColumn("Measurement Time (h)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMeasurement_Time__h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMeasurement_Time__h_")
            Me._columnMeasurement_Time__h_.ExtendedProperties.Add("Generator_UserColumnName", "Measurement Time (h)")
            MyBase.Columns.Add(Me._columnMeasurement_Time__h_)
            Me._columnSampling_Period__h_ = New Global.System.Data.DataColumn("Sampling Period (h)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSampling_Period__h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSampling_Period__h_")
            Me._columnSampling_Period__h_.ExtendedProperties.Add("Generator_UserColumnName", "Sampling Period (h)")
            MyBase.Columns.Add(Me._columnSampling_Period__h_)
            Me._columnSampling_Rate__m_3_h_ = New Global.System.Data.DataColumn("Sampling Rate (m^3/h)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSampling_Rate__m_3_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSampling_Rate__m_3_h_")
            Me._columnSampling_Rate__m_3_h_.ExtendedProperties.Add("Generator_UserColumnName", "Sampling Rate (m^3/h)")
            MyBase.Columns.Add(Me._columnSampling_Rate__m_3_h_)
            Me._columnSample_Volume__m_3_ = New Global.System.Data.DataColumn("Sample Volume (m^3)", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSample_Volume__m_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSample_Volume__m_3_")
            Me._columnSample_Volume__m_3_.ExtendedProperties.Add("Generator_UserColumnName", "Sample Volume (m^3)")
            MyBase.Columns.Add(Me._columnSample_Volume__m_3_)
            Me.columnNumber_of_Measurements = New Global.System.Data.DataColumn("Number of Measurements", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_Measurements)
            Me.columnNumber_of_Replicates = New Global.System.Data.DataColumn("Number of Replicates", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_Replicates)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnProp_ID = New Global.System.Data.DataColumn("Prop_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProp_ID)
            Me.columnEqu_ID = New Global.System.Data.DataColumn("Equ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqu_ID)
            Me.columnTestcond_ID = New Global.System.Data.DataColumn("Testcond_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestcond_ID)
            Me.columnCross_Check_Number = New Global.System.Data.DataColumn("Cross Check Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCross_Check_Number)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEF_ID}, true))
            Me.columnEF_ID.AutoIncrement = true
            Me.columnEF_ID.AutoIncrementSeed = -1
            Me.columnEF_ID.AutoIncrementStep = -1
            Me.columnEF_ID.AllowDBNull = false
            Me.columnEF_ID.Unique = true
            Me.columnPM_Size_Fraction.MaxLength = 255
            Me.columnEmission_Factor_Units.MaxLength = 50
            Me.columnAnalytical_Method.MaxLength = 50
            Me.columnUnits_1.MaxLength = 50
            Me.columnUnits_2.MaxLength = 50
            Me.columnUnits_3.MaxLength = 50
            Me.columnUnits_4.MaxLength = 50
            Me.columnUnits_5.MaxLength = 50
            Me._columnMeasurement_Time__h_.MaxLength = 50
            Me._columnSampling_Period__h_.MaxLength = 50
            Me.columnNotes.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEmission_FactorsRow() As Emission_FactorsRow
            Return CType(Me.NewRow,Emission_FactorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Emission_FactorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Emission_FactorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Emission_FactorsRowChanged(Me, New Emission_FactorsRowChangeEvent(CType(e.Row,Emission_FactorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Emission_FactorsRowChanging(Me, New Emission_FactorsRowChangeEvent(CType(e.Row,Emission_FactorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Emission_FactorsRowDeleted(Me, New Emission_FactorsRowChangeEvent(CType(e.Row,Emission_FactorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Emission_FactorsRowDeleting(Me, New Emission_FactorsRowChangeEvent(CType(e.Row,Emission_FactorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEmission_FactorsRow(ByVal row As Emission_FactorsRow)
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
            attribute2.FixedValue = "Emission_FactorsDataTable"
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
    
End Class
