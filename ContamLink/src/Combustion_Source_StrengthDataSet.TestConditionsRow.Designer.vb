Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Test_ConditionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Mixing_Time__h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Mixing_Time__h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mixing Time (h)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Mixing_Time__h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Number_of_Mixing_Fan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Number_of_Mixing_FanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number of Mixing Fan' in table 'Test Conditions' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Number_of_Mixing_FanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mixing_Fan_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Mixing_Fan_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mixing Fan Status' in table 'Test Conditions' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Mixing_Fan_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HVAC_Fan_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.HVAC_Fan_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HVAC Fan Status' in table 'Test Conditions' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.HVAC_Fan_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Exhaust_Fan_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Exhaust_Fan_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exhaust Fan Status' in table 'Test Conditions' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Exhaust_Fan_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Flame_Box_Temperature___C_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Flame_Box_Temperature___C_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flame/Box Temperature ( C)' in table 'Test Conditions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Flame_Box_Temperature___C_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oxygen_Consumption() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Oxygen_ConsumptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oxygen Consumption' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Oxygen_ConsumptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Thermal_Load() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Thermal_LoadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thermal Load' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Thermal_LoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Numberof_Burners_Operating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Numberof_Burners_OperatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numberof Burners Operating' in table 'Test Conditions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Numberof_Burners_OperatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Burner_Setting() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Burner_SettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Burner Setting' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Burner_SettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Burner_Tune_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Burner_Tune_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Burner Tune Status' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Burner_Tune_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Primary_Aeration_Rate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Primary_Aeration_RateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Primary Aeration Rate' in table 'Test Conditions' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Primary_Aeration_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flame_Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Flame_ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flame Color' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Flame_ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wood_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Wood_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wood Type' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Wood_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Fuel_Consumption_Rate__kJ_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Fuel_Consumption_Rate__kJ_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fuel Consumption Rate (kJ/h)' in table 'Test Conditions' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Fuel_Consumption_Rate__kJ_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount_of_Fuel_Burned() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Amount_of_Fuel_BurnedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount of Fuel Burned' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Amount_of_Fuel_BurnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wood_Moisture() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Wood_MoistureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wood Moisture' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Wood_MoistureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gas_Line_Pressure() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Gas_Line_PressureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gas Line Pressure' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Gas_Line_PressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Type_of_Candle() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Type_of_CandleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type of Candle' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Type_of_CandleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wick_Height() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Wick_HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wick Height' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Wick_HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mode_of_Candle_Burning() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Mode_of_Candle_BurningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mode of Candle Burning' in table 'Test Conditions' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Mode_of_Candle_BurningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Background_Concentration() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Background_ConcentrationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Background Concentration' in table 'Test Conditions' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Background_ConcentrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cooking_Utensil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Cooking_UtensilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cooking Utensil' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Cooking_UtensilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Type_of_Cooking() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Type_of_CookingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type of Cooking' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Type_of_CookingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Type_of_Food() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Type_of_FoodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type of Food' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Type_of_FoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property App_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.App_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ID' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.App_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cross_Check_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Cross_Check_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cross Check Number' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Cross_Check_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Appliance_SpecsRow() As Appliance_SpecsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Appliance SpecsTest Conditions")),Appliance_SpecsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Appliance SpecsTest Conditions"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTest_Conditons_NameNull() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions.Test_Conditons_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTest_Conditons_NameNull()
            Me(Me.tableTest_Conditions.Test_Conditons_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumber_of_Units_TestedNull() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions.Number_of_Units_TestedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumber_of_Units_TestedNull()
            Me(Me.tableTest_Conditions.Number_of_Units_TestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Duration__h_Null() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions._Duration__h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Duration__h_Null()
            Me(Me.tableTest_Conditions._Duration__h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDuration_SubperiodsNull() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions.Duration_SubperiodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDuration_SubperiodsNull()
            Me(Me.tableTest_Conditions.Duration_SubperiodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Indoor_Temperature___C_Null() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions._Indoor_Temperature___C_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Indoor_Temperature___C_Null()
            Me(Me.tableTest_Conditions._Indoor_Temperature___C_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Indoor_Temperature_Uncertainty______C_Null() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions._Indoor_Temperature_Uncertainty______C_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Indoor_Temperature_Uncertainty______C_Null()
            Me(Me.tableTest_Conditions._Indoor_Temperature_Uncertainty______C_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Relative_Humidity____Null() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions._Relative_Humidity____Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Relative_Humidity____Null()
            Me(Me.tableTest_Conditions._Relative_Humidity____Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Relative_Humidity_Uncertainty________Null() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions._Relative_Humidity_Uncertainty________Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Relative_Humidity_Uncertainty________Null()
            Me(Me.tableTest_Conditions._Relative_Humidity_Uncertainty________Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Airflow_Rate__m_3_h_Null() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions._Airflow_Rate__m_3_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Airflow_Rate__m_3_h_Null()
            Me(Me.tableTest_Conditions._Airflow_Rate__m_3_h_Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
