Option Strict Off
Option Explicit On

Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Emission_FactorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Emission_FactorsRow)
        
        Private columnEF_ID As Global.System.Data.DataColumn
        
        Private columnPM_Size_Fraction As Global.System.Data.DataColumn
        
        Private columnEmission_Factor_Units As Global.System.Data.DataColumn
        
        Private columnAnalytical_Method As Global.System.Data.DataColumn
        
        Private columnUncertainty As Global.System.Data.DataColumn
        
        Private columnMax_Emission_Factor As Global.System.Data.DataColumn
        
        Private columnMax_Emission_Factor_Uncertainty As Global.System.Data.DataColumn
        
        Private columnMin_Emission_Factor As Global.System.Data.DataColumn
        
        Private columnMin_Emission_Factor_Uncertainty As Global.System.Data.DataColumn
        
        Private columnMedian_Emission_Factor As Global.System.Data.DataColumn
        
        Private columnMedian_Emission_Factor_Uncertainty As Global.System.Data.DataColumn
        
        Private columnMean_Emission_Factor As Global.System.Data.DataColumn
        
        Private columnMean_Emission_Factor_Uncertainty As Global.System.Data.DataColumn
        
        Private columnStandard_Deviation As Global.System.Data.DataColumn
        
        Private columnGeometric_Mean As Global.System.Data.DataColumn
        
        Private columnGSD As Global.System.Data.DataColumn
        
        Private columnCoef_1_Value As Global.System.Data.DataColumn
        
        Private columnUnits_1 As Global.System.Data.DataColumn
        
        Private columnCoef_2_Value As Global.System.Data.DataColumn
        
        Private columnUnits_2 As Global.System.Data.DataColumn
        
        Private columnCoef_3_Value As Global.System.Data.DataColumn
        
        Private columnUnits_3 As Global.System.Data.DataColumn
        
        Private columnCoef_4_Value As Global.System.Data.DataColumn
        
        Private columnUnits_4 As Global.System.Data.DataColumn
        
        Private columnCoef_5_Value As Global.System.Data.DataColumn
        
        Private columnUnits_5 As Global.System.Data.DataColumn
        
        Private columnBelow_Detection_Limit As Global.System.Data.DataColumn
        
        Private _columnMeasurement_Time__h_ As Global.System.Data.DataColumn
        
        Private _columnSampling_Period__h_ As Global.System.Data.DataColumn
        
        Private _columnSampling_Rate__m_3_h_ As Global.System.Data.DataColumn
        
        Private _columnSample_Volume__m_3_ As Global.System.Data.DataColumn
        
        Private columnNumber_of_Measurements As Global.System.Data.DataColumn
        
        Private columnNumber_of_Replicates As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnProp_ID As Global.System.Data.DataColumn
        
        Private columnEqu_ID As Global.System.Data.DataColumn
        
        Private columnTestcond_ID As Global.System.Data.DataColumn
        
        Private columnCross_Check_Number As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Emission Factors"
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
        Public ReadOnly Property EF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PM_Size_FractionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_Size_Fraction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Emission_Factor_UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmission_Factor_Units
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
        Public ReadOnly Property Max_Emission_FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax_Emission_Factor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Max_Emission_Factor_UncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax_Emission_Factor_Uncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Min_Emission_FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin_Emission_Factor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Min_Emission_Factor_UncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin_Emission_Factor_Uncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Median_Emission_FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedian_Emission_Factor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Median_Emission_Factor_UncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedian_Emission_Factor_Uncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mean_Emission_FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMean_Emission_Factor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mean_Emission_Factor_UncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMean_Emission_Factor_Uncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Standard_DeviationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandard_Deviation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Geometric_MeanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeometric_Mean
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coef_1_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoef_1_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Units_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coef_2_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoef_2_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Units_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coef_3_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoef_3_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Units_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coef_4_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoef_4_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Units_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coef_5_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoef_5_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Units_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Below_Detection_LimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelow_Detection_Limit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Measurement_Time__h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMeasurement_Time__h_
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
        Public ReadOnly Property _Sampling_Rate__m_3_h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSampling_Rate__m_3_h_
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
        Public ReadOnly Property Number_of_MeasurementsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_Measurements
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Number_of_ReplicatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_Replicates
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
        Public ReadOnly Property Prop_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProp_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Equ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEqu_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Testcond_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestcond_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cross_Check_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCross_Check_Number
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Facility_SpecsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Facility_SpecsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Facility Specs"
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
        Public ReadOnly Property Fac_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFac_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_Facility_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Facility_Name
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
        Public ReadOnly Property Facility_Construction_MaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacility_Construction_Material
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Air_SupplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAir_Supply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Facility_Airflow_Rate__m_3_h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnFacility_Airflow_Rate__m_3_h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Facility_PressureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacility_Pressure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Internal_Surface_Area__m_2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnInternal_Surface_Area__m_2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Types_of_SurfacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypes_of_Surfaces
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
        Public ReadOnly Property _Area_Volume_ratio__1_m_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnArea_Volume_ratio__1_m_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Type_of_Mixing_FansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_of_Mixing_Fans
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Test_ConditionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Test_ConditionsRow)
        
        Private columnTestcond_ID As Global.System.Data.DataColumn
        
        Private columnTest_Conditons_Name As Global.System.Data.DataColumn
        
        Private columnNumber_of_Units_Tested As Global.System.Data.DataColumn
        
        Private _columnDuration__h_ As Global.System.Data.DataColumn
        
        Private columnDuration_Subperiods As Global.System.Data.DataColumn
        
        Private _columnIndoor_Temperature___C_ As Global.System.Data.DataColumn
        
        Private _columnIndoor_Temperature_Uncertainty______C_ As Global.System.Data.DataColumn
        
        Private _columnRelative_Humidity____ As Global.System.Data.DataColumn
        
        Private _columnRelative_Humidity_Uncertainty________ As Global.System.Data.DataColumn
        
        Private _columnAirflow_Rate__m_3_h_ As Global.System.Data.DataColumn
        
        Private _columnAir_Change_Rate__1_h_ As Global.System.Data.DataColumn
        
        Private _columnAir_Change_Rate_Uncertainty______1_h_ As Global.System.Data.DataColumn
        
        Private _columnAir_Speed__m_s_ As Global.System.Data.DataColumn
        
        Private _columnMixing_Time__h_ As Global.System.Data.DataColumn
        
        Private columnNumber_of_Mixing_Fan As Global.System.Data.DataColumn
        
        Private columnMixing_Fan_Status As Global.System.Data.DataColumn
        
        Private columnHVAC_Fan_Status As Global.System.Data.DataColumn
        
        Private columnExhaust_Fan_Status As Global.System.Data.DataColumn
        
        Private _columnFlame_Box_Temperature___C_ As Global.System.Data.DataColumn
        
        Private columnOxygen_Consumption As Global.System.Data.DataColumn
        
        Private columnThermal_Load As Global.System.Data.DataColumn
        
        Private columnNumberof_Burners_Operating As Global.System.Data.DataColumn
        
        Private columnBurner_Setting As Global.System.Data.DataColumn
        
        Private columnBurner_Tune_Status As Global.System.Data.DataColumn
        
        Private columnPrimary_Aeration_Rate As Global.System.Data.DataColumn
        
        Private columnFlame_Color As Global.System.Data.DataColumn
        
        Private columnWood_Type As Global.System.Data.DataColumn
        
        Private _columnFuel_Consumption_Rate__kJ_h_ As Global.System.Data.DataColumn
        
        Private columnAmount_of_Fuel_Burned As Global.System.Data.DataColumn
        
        Private columnWood_Moisture As Global.System.Data.DataColumn
        
        Private columnGas_Line_Pressure As Global.System.Data.DataColumn
        
        Private columnType_of_Candle As Global.System.Data.DataColumn
        
        Private columnWick_Height As Global.System.Data.DataColumn
        
        Private columnMode_of_Candle_Burning As Global.System.Data.DataColumn
        
        Private columnBackground_Concentration As Global.System.Data.DataColumn
        
        Private columnCooking_Utensil As Global.System.Data.DataColumn
        
        Private columnType_of_Cooking As Global.System.Data.DataColumn
        
        Private columnType_of_Food As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnApp_ID As Global.System.Data.DataColumn
        
        Private columnCross_Check_Number As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Test Conditions"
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
        Public ReadOnly Property Testcond_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestcond_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_Conditons_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Conditons_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Number_of_Units_TestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_Units_Tested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Duration__h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDuration__h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Duration_SubperiodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration_Subperiods
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Indoor_Temperature___C_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnIndoor_Temperature___C_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Indoor_Temperature_Uncertainty______C_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnIndoor_Temperature_Uncertainty______C_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Relative_Humidity____Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnRelative_Humidity____
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Relative_Humidity_Uncertainty________Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnRelative_Humidity_Uncertainty________
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Airflow_Rate__m_3_h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAirflow_Rate__m_3_h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Air_Change_Rate__1_h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAir_Change_Rate__1_h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Air_Change_Rate_Uncertainty______1_h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAir_Change_Rate_Uncertainty______1_h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Air_Speed__m_s_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAir_Speed__m_s_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Mixing_Time__h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMixing_Time__h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Number_of_Mixing_FanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_Mixing_Fan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mixing_Fan_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixing_Fan_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HVAC_Fan_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVAC_Fan_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Exhaust_Fan_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExhaust_Fan_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Flame_Box_Temperature___C_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnFlame_Box_Temperature___C_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Oxygen_ConsumptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOxygen_Consumption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Thermal_LoadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThermal_Load
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Numberof_Burners_OperatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberof_Burners_Operating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Burner_SettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBurner_Setting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Burner_Tune_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBurner_Tune_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Primary_Aeration_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimary_Aeration_Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Flame_ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlame_Color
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
        Public ReadOnly Property _Fuel_Consumption_Rate__kJ_h_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnFuel_Consumption_Rate__kJ_h_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Amount_of_Fuel_BurnedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount_of_Fuel_Burned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Wood_MoistureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWood_Moisture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Gas_Line_PressureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGas_Line_Pressure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Type_of_CandleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_of_Candle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Wick_HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWick_Height
            End Get
        End Property
        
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
    
End Class
