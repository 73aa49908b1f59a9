Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Test_ConditionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Test_ConditionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mode_of_Candle_BurningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMode_of_Candle_Burning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Background_ConcentrationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackground_Concentration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cooking_UtensilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCooking_Utensil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Type_of_CookingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_of_Cooking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Type_of_FoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_of_Food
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
        Public ReadOnly Property App_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cross_Check_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCross_Check_Number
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As Test_ConditionsRow
            Get
                Return CType(Me.Rows(index),Test_ConditionsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Test_ConditionsRowChanging As Test_ConditionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Test_ConditionsRowChanged As Test_ConditionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Test_ConditionsRowDeleting As Test_ConditionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Test_ConditionsRowDeleted As Test_ConditionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTest_ConditionsRow(ByVal row As Test_ConditionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTest_ConditionsRow( _
                    ByVal Test_Conditons_Name As String,  _
                    ByVal Number_of_Units_Tested As Integer,  _
                    ByVal _Duration__h_ As String,  _
                    ByVal Duration_Subperiods As String,  _
                    ByVal _Indoor_Temperature___C_ As Double,  _
                    ByVal _Indoor_Temperature_Uncertainty______C_ As Double,  _
                    ByVal _Relative_Humidity____ As Double,  _
                    ByVal _Relative_Humidity_Uncertainty________ As Double,  _
                    ByVal _Airflow_Rate__m_3_h_ As Double,  _
                    ByVal _Air_Change_Rate__1_h_ As Double,  _
                    ByVal _Air_Change_Rate_Uncertainty______1_h_ As Double,  _
                    ByVal _Air_Speed__m_s_ As Double,  _
                    ByVal _Mixing_Time__h_ As Double,  _
                    ByVal Number_of_Mixing_Fan As Integer,  _
                    ByVal Mixing_Fan_Status As String,  _
                    ByVal HVAC_Fan_Status As String,  _
                    ByVal Exhaust_Fan_Status As String,  _
                    ByVal _Flame_Box_Temperature___C_ As Double,  _
                    ByVal Oxygen_Consumption As String,  _
                    ByVal Thermal_Load As Double,  _
                    ByVal Numberof_Burners_Operating As Integer,  _
                    ByVal Burner_Setting As String,  _
                    ByVal Burner_Tune_Status As String,  _
                    ByVal Primary_Aeration_Rate As String,  _
                    ByVal Flame_Color As String,  _
                    ByVal Wood_Type As String,  _
                    ByVal _Fuel_Consumption_Rate__kJ_h_ As Double,  _
                    ByVal Amount_of_Fuel_Burned As String,  _
                    ByVal Wood_Moisture As String,  _
                    ByVal Gas_Line_Pressure As String,  _
                    ByVal Type_of_Candle As String,  _
                    ByVal Wick_Height As String,  _
                    ByVal Mode_of_Candle_Burning As String,  _
                    ByVal Background_Concentration As Double,  _
                    ByVal Cooking_Utensil As String,  _
                    ByVal Type_of_Cooking As String,  _
                    ByVal Type_of_Food As String,  _
                    ByVal Notes As String,  _
                    ByVal parentAppliance_SpecsRowByAppliance_SpecsTest_Conditions As Appliance_SpecsRow,  _
                    ByVal Cross_Check_Number As Integer) As Test_ConditionsRow
            Dim rowTest_ConditionsRow As Test_ConditionsRow = CType(Me.NewRow,Test_ConditionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Test_Conditons_Name, Number_of_Units_Tested, _Duration__h_, Duration_Subperiods, _Indoor_Temperature___C_, _Indoor_Temperature_Uncertainty______C_, _Relative_Humidity____, _Relative_Humidity_Uncertainty________, _Airflow_Rate__m_3_h_, _Air_Change_Rate__1_h_, _Air_Change_Rate_Uncertainty______1_h_, _Air_Speed__m_s_, _Mixing_Time__h_, Number_of_Mixing_Fan, Mixing_Fan_Status, HVAC_Fan_Status, Exhaust_Fan_Status, _Flame_Box_Temperature___C_, Oxygen_Consumption, Thermal_Load, Numberof_Burners_Operating, Burner_Setting, Burner_Tune_Status, Primary_Aeration_Rate, Flame_Color, Wood_Type, _Fuel_Consumption_Rate__kJ_h_, Amount_of_Fuel_Burned, Wood_Moisture, Gas_Line_Pressure, Type_of_Candle, Wick_Height, Mode_of_Candle_Burning, Background_Concentration, Cooking_Utensil, Type_of_Cooking, Type_of_Food, Notes, Nothing, Cross_Check_Number}
            If (Not (parentAppliance_SpecsRowByAppliance_SpecsTest_Conditions) Is Nothing) Then
                columnValuesArray((columnValuesArray.Length - 2)) = parentAppliance_SpecsRowByAppliance_SpecsTest_Conditions(0)
            End If
            rowTest_ConditionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTest_ConditionsRow)
            Return rowTest_ConditionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTestcond_ID(ByVal Testcond_ID As Integer) As Test_ConditionsRow
            Return CType(Me.Rows.Find(New Object() {Testcond_ID}),Test_ConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Test_ConditionsDataTable = CType(MyBase.Clone,Test_ConditionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Test_ConditionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTestcond_ID = MyBase.Columns("Testcond_ID")
            Me.columnTest_Conditons_Name = MyBase.Columns("Test Conditons Name")
            Me.columnNumber_of_Units_Tested = MyBase.Columns("Number of Units Tested")
            Me._columnDuration__h_ = MyBase.Columns("Duration (h)")
            Me.columnDuration_Subperiods = MyBase.Columns("Duration Subperiods")
            Me._columnIndoor_Temperature___C_ = MyBase.Columns("Indoor Temperature ( C)")
            Me._columnIndoor_Temperature_Uncertainty______C_ = MyBase.Columns("Indoor Temperature Uncertainty (+/- C)")
            Me._columnRelative_Humidity____ = MyBase.Columns("Relative Humidity (%)")
            Me._columnRelative_Humidity_Uncertainty________ = MyBase.Columns("Relative Humidity Uncertainty (+/- %)")
            Me._columnAirflow_Rate__m_3_h_ = MyBase.Columns("Airflow Rate (m^3/h)")
            Me._columnAir_Change_Rate__1_h_ = MyBase.Columns("Air Change Rate (1/h)")
            Me._columnAir_Change_Rate_Uncertainty______1_h_ = MyBase.Columns("Air Change Rate Uncertainty (+/- 1/h)")
            Me._columnAir_Speed__m_s_ = MyBase.Columns("Air Speed (m/s)")
            Me._columnMixing_Time__h_ = MyBase.Columns("Mixing Time (h)")
            Me.columnNumber_of_Mixing_Fan = MyBase.Columns("Number of Mixing Fan")
            Me.columnMixing_Fan_Status = MyBase.Columns("Mixing Fan Status")
            Me.columnHVAC_Fan_Status = MyBase.Columns("HVAC Fan Status")
            Me.columnExhaust_Fan_Status = MyBase.Columns("Exhaust Fan Status")
            Me._columnFlame_Box_Temperature___C_ = MyBase.Columns("Flame/Box Temperature ( C)")
            Me.columnOxygen_Consumption = MyBase.Columns("Oxygen Consumption")
            Me.columnThermal_Load = MyBase.Columns("Thermal Load")
            Me.columnNumberof_Burners_Operating = MyBase.Columns("Numberof Burners Operating")
            Me.columnBurner_Setting = MyBase.Columns("Burner Setting")
            Me.columnBurner_Tune_Status = MyBase.Columns("Burner Tune Status")
            Me.columnPrimary_Aeration_Rate = MyBase.Columns("Primary Aeration Rate")
            Me.columnFlame_Color = MyBase.Columns("Flame Color")
            Me.columnWood_Type = MyBase.Columns("Wood Type")
            Me._columnFuel_Consumption_Rate__kJ_h_ = MyBase.Columns("Fuel Consumption Rate (kJ/h)")
            Me.columnAmount_of_Fuel_Burned = MyBase.Columns("Amount of Fuel Burned")
            Me.columnWood_Moisture = MyBase.Columns("Wood Moisture")
            Me.columnGas_Line_Pressure = MyBase.Columns("Gas Line Pressure")
            Me.columnType_of_Candle = MyBase.Columns("Type of Candle")
            Me.columnWick_Height = MyBase.Columns("Wick Height")
            Me.columnMode_of_Candle_Burning = MyBase.Columns("Mode of Candle Burning")
            Me.columnBackground_Concentration = MyBase.Columns("Background Concentration")
            Me.columnCooking_Utensil = MyBase.Columns("Cooking Utensil")
            Me.columnType_of_Cooking = MyBase.Columns("Type of Cooking")
            Me.columnType_of_Food = MyBase.Columns("Type of Food")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnApp_ID = MyBase.Columns("App_ID")
            Me.columnCross_Check_Number = MyBase.Columns("Cross Check Number")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTestcond_ID = New Global.System.Data.DataColumn("Testcond_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestcond_ID)
            Me.columnTest_Conditons_Name = New Global.System.Data.DataColumn("Test Conditons Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Conditons_Name)
            Me.columnNumber_of_Units_Tested = New Global.System.Data.DataColumn("Number of Units Tested", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_Units_Tested)
            Me._columnDuration__h_ = New Global.System.Data.DataColumn("Duration (h)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDuration__h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDuration__h_")
            Me._columnDuration__h_.ExtendedProperties.Add("Generator_UserColumnName", "Duration (h)")
            MyBase.Columns.Add(Me._columnDuration__h_)
            Me.columnDuration_Subperiods = New Global.System.Data.DataColumn("Duration Subperiods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration_Subperiods)
            Me._columnIndoor_Temperature___C_ = New Global.System.Data.DataColumn("Indoor Temperature ( C)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIndoor_Temperature___C_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIndoor_Temperature___C_")
            Me._columnIndoor_Temperature___C_.ExtendedProperties.Add("Generator_UserColumnName", "Indoor Temperature ( C)")
            MyBase.Columns.Add(Me._columnIndoor_Temperature___C_)
            Me._columnIndoor_Temperature_Uncertainty______C_ = New Global.System.Data.DataColumn("Indoor Temperature Uncertainty (+/- C)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIndoor_Temperature_Uncertainty______C_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIndoor_Temperature_Uncertainty______C_")
            Me._columnIndoor_Temperature_Uncertainty______C_.ExtendedProperties.Add("Generator_UserColumnName", "Indoor Temperature Uncertainty (+/- C)")
            MyBase.Columns.Add(Me._columnIndoor_Temperature_Uncertainty______C_)
            Me._columnRelative_Humidity____ = New Global.System.Data.DataColumn("Relative Humidity (%)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRelative_Humidity____.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRelative_Humidity____")
            Me._columnRelative_Humidity____.ExtendedProperties.Add("Generator_UserColumnName", "Relative Humidity (%)")
            MyBase.Columns.Add(Me._columnRelative_Humidity____)
            Me._columnRelative_Humidity_Uncertainty________ = New Global.System.Data.DataColumn("Relative Humidity Uncertainty (+/- %)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRelative_Humidity_Uncertainty________.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRelative_Humidity_Uncertainty________")
            Me._columnRelative_Humidity_Uncertainty________.ExtendedProperties.Add("Generator_UserColumnName", "Relative Humidity Uncertainty (+/- %)")
            MyBase.Columns.Add(Me._columnRelative_Humidity_Uncertainty________)
            Me._columnAirflow_Rate__m_3_h_ = New Global.System.Data.DataColumn("Airflow Rate (m^3/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAirflow_Rate__m_3_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAirflow_Rate__m_3_h_")
            Me._columnAirflow_Rate__m_3_h_.ExtendedProperties.Add("Generator_UserColumnName", "Airflow Rate (m^3/h)")
            MyBase.Columns.Add(Me._columnAirflow_Rate__m_3_h_)
            Me._columnAir_Change_Rate__1_h_ = New Global.System.Data.DataColumn("Air Change Rate (1/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAir_Change_Rate__1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAir_Change_Rate__1_h_")
            Me._columnAir_Change_Rate__1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Air Change Rate (1/h)")
            MyBase.Columns.Add(Me._columnAir_Change_Rate__1_h_)
            Me._columnAir_Change_Rate_Uncertainty______1_h_ = New Global.System.Data.DataColumn("Air Change Rate Uncertainty (+/- 1/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAir_Change_Rate_Uncertainty______1_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAir_Change_Rate_Uncertainty______1_h_")
            Me._columnAir_Change_Rate_Uncertainty______1_h_.ExtendedProperties.Add("Generator_UserColumnName", "Air Change Rate Uncertainty (+/- 1/h)")
            MyBase.Columns.Add(Me._columnAir_Change_Rate_Uncertainty______1_h_)
            Me._columnAir_Speed__m_s_ = New Global.System.Data.DataColumn("Air Speed (m/s)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAir_Speed__m_s_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAir_Speed__m_s_")
            Me._columnAir_Speed__m_s_.ExtendedProperties.Add("Generator_UserColumnName", "Air Speed (m/s)")
            MyBase.Columns.Add(Me._columnAir_Speed__m_s_)
            Me._columnMixing_Time__h_ = New Global.System.Data.DataColumn("Mixing Time (h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMixing_Time__h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMixing_Time__h_")
            Me._columnMixing_Time__h_.ExtendedProperties.Add("Generator_UserColumnName", "Mixing Time (h)")
            MyBase.Columns.Add(Me._columnMixing_Time__h_)
            Me.columnNumber_of_Mixing_Fan = New Global.System.Data.DataColumn("Number of Mixing Fan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_Mixing_Fan)
            Me.columnMixing_Fan_Status = New Global.System.Data.DataColumn("Mixing Fan Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixing_Fan_Status)
            Me.columnHVAC_Fan_Status = New Global.System.Data.DataColumn("HVAC Fan Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHVAC_Fan_Status)
            Me.columnExhaust_Fan_Status = New Global.System.Data.DataColumn("Exhaust Fan Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExhaust_Fan_Status)
            Me._columnFlame_Box_Temperature___C_ = New Global.System.Data.DataColumn("Flame/Box Temperature ( C)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFlame_Box_Temperature___C_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFlame_Box_Temperature___C_")
            Me._columnFlame_Box_Temperature___C_.ExtendedProperties.Add("Generator_UserColumnName", "Flame/Box Temperature ( C)")
            MyBase.Columns.Add(Me._columnFlame_Box_Temperature___C_)
            Me.columnOxygen_Consumption = New Global.System.Data.DataColumn("Oxygen Consumption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOxygen_Consumption)
            Me.columnThermal_Load = New Global.System.Data.DataColumn("Thermal Load", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThermal_Load)
            Me.columnNumberof_Burners_Operating = New Global.System.Data.DataColumn("Numberof Burners Operating", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberof_Burners_Operating)
            Me.columnBurner_Setting = New Global.System.Data.DataColumn("Burner Setting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBurner_Setting)
            Me.columnBurner_Tune_Status = New Global.System.Data.DataColumn("Burner Tune Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBurner_Tune_Status)
            Me.columnPrimary_Aeration_Rate = New Global.System.Data.DataColumn("Primary Aeration Rate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimary_Aeration_Rate)
            Me.columnFlame_Color = New Global.System.Data.DataColumn("Flame Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlame_Color)
            Me.columnWood_Type = New Global.System.Data.DataColumn("Wood Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWood_Type)
            Me._columnFuel_Consumption_Rate__kJ_h_ = New Global.System.Data.DataColumn("Fuel Consumption Rate (kJ/h)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFuel_Consumption_Rate__kJ_h_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFuel_Consumption_Rate__kJ_h_")
            Me._columnFuel_Consumption_Rate__kJ_h_.ExtendedProperties.Add("Generator_UserColumnName", "Fuel Consumption Rate (kJ/h)")
            MyBase.Columns.Add(Me._columnFuel_Consumption_Rate__kJ_h_)
            Me.columnAmount_of_Fuel_Burned = New Global.System.Data.DataColumn("Amount of Fuel Burned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount_of_Fuel_Burned)
            Me.columnWood_Moisture = New Global.System.Data.DataColumn("Wood Moisture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWood_Moisture)
            Me.columnGas_Line_Pressure = New Global.System.Data.DataColumn("Gas Line Pressure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGas_Line_Pressure)
            Me.columnType_of_Candle = New Global.System.Data.DataColumn("Type of Candle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_of_Candle)
            Me.columnWick_Height = New Global.System.Data.DataColumn("Wick Height", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWick_Height)
            Me.columnMode_of_Candle_Burning = New Global.System.Data.DataColumn("Mode of Candle Burning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMode_of_Candle_Burning)
            Me.columnBackground_Concentration = New Global.System.Data.DataColumn("Background Concentration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackground_Concentration)
            Me.columnCooking_Utensil = New Global.System.Data.DataColumn("Cooking Utensil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCooking_Utensil)
            Me.columnType_of_Cooking = New Global.System.Data.DataColumn("Type of Cooking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_of_Cooking)
            Me.columnType_of_Food = New Global.System.Data.DataColumn("Type of Food", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_of_Food)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnApp_ID = New Global.System.Data.DataColumn("App_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_ID)
            Me.columnCross_Check_Number = New Global.System.Data.DataColumn("Cross Check Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCross_Check_Number)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTestcond_ID}, true))
            Me.columnTestcond_ID.AutoIncrement = true
            Me.columnTestcond_ID.AutoIncrementSeed = -1
            Me.columnTestcond_ID.AutoIncrementStep = -1
            Me.columnTestcond_ID.AllowDBNull = false
            Me.columnTestcond_ID.Unique = true
            Me.columnTest_Conditons_Name.MaxLength = 100
            Me._columnDuration__h_.MaxLength = 50
            Me.columnDuration_Subperiods.MaxLength = 100
            Me.columnMixing_Fan_Status.MaxLength = 50
            Me.columnHVAC_Fan_Status.MaxLength = 50
            Me.columnExhaust_Fan_Status.MaxLength = 50
            Me.columnOxygen_Consumption.MaxLength = 50
            Me.columnBurner_Setting.MaxLength = 50
            Me.columnBurner_Tune_Status.MaxLength = 50
            Me.columnPrimary_Aeration_Rate.MaxLength = 50
            Me.columnFlame_Color.MaxLength = 50
            Me.columnWood_Type.MaxLength = 50
            Me.columnAmount_of_Fuel_Burned.MaxLength = 50
            Me.columnWood_Moisture.MaxLength = 50
            Me.columnGas_Line_Pressure.MaxLength = 50
            Me.columnType_of_Candle.MaxLength = 50
            Me.columnWick_Height.MaxLength = 50
            Me.columnMode_of_Candle_Burning.MaxLength = 50
            Me.columnCooking_Utensil.MaxLength = 50
            Me.columnType_of_Cooking.MaxLength = 536870910
            Me.columnType_of_Food.MaxLength = 536870910
            Me.columnNotes.MaxLength = 536870910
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
        
    End Class
    
End Class
