Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Emission_FactorsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmission_Factors As Emission_FactorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Max_Emission_Factor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Max_Emission_FactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max Emission Factor' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Max_Emission_FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Max_Emission_Factor_Uncertainty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Max_Emission_Factor_UncertaintyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max Emission Factor Uncertainty' in table 'Emission Factors'" & _
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Max_Emission_Factor_UncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Min_Emission_Factor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Min_Emission_FactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min Emission Factor' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Min_Emission_FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Min_Emission_Factor_Uncertainty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Min_Emission_Factor_UncertaintyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min Emission Factor Uncertainty' in table 'Emission Factors'" & _
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Min_Emission_Factor_UncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Median_Emission_Factor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Median_Emission_FactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Median Emission Factor' in table 'Emission Factors' is DBNull"& _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Median_Emission_FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Median_Emission_Factor_Uncertainty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Median_Emission_Factor_UncertaintyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Median Emission Factor Uncertainty' in table 'Emission Factors'"& _
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Median_Emission_Factor_UncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mean_Emission_Factor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Mean_Emission_FactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mean Emission Factor' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Mean_Emission_FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mean_Emission_Factor_Uncertainty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Mean_Emission_Factor_UncertaintyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mean Emission Factor Uncertainty' in table 'Emission Factors' i"& _
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Mean_Emission_Factor_UncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Standard_Deviation() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Standard_DeviationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Standard Deviation' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Standard_DeviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geometric_Mean() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Geometric_MeanColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Geometric Mean' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Geometric_MeanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.GSDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSD' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.GSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coef_1_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Coef_1_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coef 1 Value' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Coef_1_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Units_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Units_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units 1' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Units_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coef_2_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Coef_2_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coef 2 Value' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Coef_2_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Units_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Units_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units 2' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Units_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coef_3_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Coef_3_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coef 3 Value' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Coef_3_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Units_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Units_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units 3' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Units_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coef_4_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Coef_4_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coef 4 Value' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Coef_4_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Units_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Units_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units 4' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Units_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coef_5_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Coef_5_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coef 5 Value' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Coef_5_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Units_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Units_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units 5' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Units_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Below_Detection_Limit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Below_Detection_LimitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Below Detection Limit' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Below_Detection_LimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Measurement_Time__h_() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors._Measurement_Time__h_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Measurement Time (h)' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors._Measurement_Time__h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Sampling_Period__h_() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors._Sampling_Period__h_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sampling Period (h)' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors._Sampling_Period__h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Sampling_Rate__m_3_h_() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors._Sampling_Rate__m_3_h_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sampling Rate (m^3/h)' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors._Sampling_Rate__m_3_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Sample_Volume__m_3_() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors._Sample_Volume__m_3_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sample Volume (m^3)' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors._Sample_Volume__m_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Number_of_Measurements() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Number_of_MeasurementsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number of Measurements' in table 'Emission Factors' is DBNull"& _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Number_of_MeasurementsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Number_of_Replicates() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Number_of_ReplicatesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number of Replicates' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Number_of_ReplicatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prop_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Prop_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prop_ID' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Prop_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Equ_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Equ_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equ_ID' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Equ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Testcond_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Testcond_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Testcond_ID' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Testcond_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cross_Check_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmission_Factors.Cross_Check_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cross Check Number' in table 'Emission Factors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmission_Factors.Cross_Check_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contaminant_PropertiesRow() As Contaminant_PropertiesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Contam PropertiesEmission Factors")),Contaminant_PropertiesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Contam PropertiesEmission Factors"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquationRow() As EquationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EquationEmission Factors")),EquationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EquationEmission Factors"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_ConditionsRow() As Test_ConditionsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Test ConditionsEmission Factors")),Test_ConditionsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Test ConditionsEmission Factors"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPM_Size_FractionNull() As Boolean
            Return Me.IsNull(Me.tableEmission_Factors.PM_Size_FractionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPM_Size_FractionNull()
            Me(Me.tableEmission_Factors.PM_Size_FractionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmission_Factor_UnitsNull() As Boolean
            Return Me.IsNull(Me.tableEmission_Factors.Emission_Factor_UnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmission_Factor_UnitsNull()
            Me(Me.tableEmission_Factors.Emission_Factor_UnitsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
