Option Strict Off
Option Explicit On

Partial Public Class EPA_Sources_of_Indoor_Air_EmissionsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReferenceRow
        Inherits Global.System.Data.DataRow
        
        Private tableReference As ReferenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.Reference_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference name' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Reference_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference_degree() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.Reference_degreeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference degree' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Reference_degreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference_abbreviation() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.Reference_abbreviationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference abbreviation' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Reference_abbreviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReference_nameNull() As Boolean
            Return Me.IsNull(Me.tableReference.Reference_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReference_nameNull()
            Me(Me.tableReference.Reference_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReference_degreeNull() As Boolean
            Return Me.IsNull(Me.tableReference.Reference_degreeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReference_degreeNull()
            Me(Me.tableReference.Reference_degreeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReference_abbreviationNull() As Boolean
            Return Me.IsNull(Me.tableReference.Reference_abbreviationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReference_abbreviationNull()
            Me(Me.tableReference.Reference_abbreviationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetETestRows() As ETestRow()
            If (Me.Table.ChildRelations("ReferenceETest") Is Nothing) Then
                Return New ETestRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ReferenceETest")),ETestRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TestcondRow
        Inherits Global.System.Data.DataRow
        
        Private tableTestcond As TestcondDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTestcond = CType(Me.Table,TestcondDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestCond_ID() As Integer
            Get
                Return CType(Me(Me.tableTestcond.TestCond_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTestcond.TestCond_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_Condition_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestcond.Test_Condition_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Test Condition Name' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond.Test_Condition_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_Facility_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestcond.Test_Facility_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Test Facility Type' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond.Test_Facility_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Temperature___C_() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Temperature___C_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature ( C)' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Temperature___C_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Temperature_Uncertainty______C_() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Temperature_Uncertainty______C_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature Uncertainty (+/- C)' in table 'Testcond' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Temperature_Uncertainty______C_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Humidity____() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Humidity____Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Humidity (%)' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Humidity____Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Humidity_Uncertainty________() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Humidity_Uncertainty________Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Humidity Uncertainty (+/- %)' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Humidity_Uncertainty________Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Surface_Air_Velocity__m_s_() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Surface_Air_Velocity__m_s_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surface Air Velocity (m/s)' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Surface_Air_Velocity__m_s_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Turbulent_Kinetic_Energy() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond.Turbulent_Kinetic_EnergyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turbulent Kinetic Energy' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond.Turbulent_Kinetic_EnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Air_change_rate__1_h_() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Air_change_rate__1_h_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Air change rate (1/h)' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Air_change_rate__1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Air_change_rate_uncertainty______1_h_() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Air_change_rate_uncertainty______1_h_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Air change rate uncertainty (+/- 1/h)' in table 'Testcond' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Air_change_rate_uncertainty______1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_facility_construction_material() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestcond.Test_facility_construction_materialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Test facility construction material' in table 'Testcond' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond.Test_facility_construction_materialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Test_facility_volume__m_3_() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Test_facility_volume__m_3_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Test facility volume (m^3)' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Test_facility_volume__m_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TCondNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestcond.TCondNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCondNotes' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond.TCondNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Individual_VOC____2_ug_m_3_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Individual_VOC____2_ug_m_3_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Individual VOC <= 2 ug/m^3)' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Individual_VOC____2_ug_m_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Sum_VOC____10_ug_m_3_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestcond._Sum_VOC____10_ug_m_3_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sum VOC <= 10 ug/m^3)' in table 'Testcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestcond._Sum_VOC____10_ug_m_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTest_Condition_NameNull() As Boolean
            Return Me.IsNull(Me.tableTestcond.Test_Condition_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTest_Condition_NameNull()
            Me(Me.tableTestcond.Test_Condition_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTest_Facility_TypeNull() As Boolean
            Return Me.IsNull(Me.tableTestcond.Test_Facility_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTest_Facility_TypeNull()
            Me(Me.tableTestcond.Test_Facility_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Temperature___C_Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Temperature___C_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Temperature___C_Null()
            Me(Me.tableTestcond._Temperature___C_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Temperature_Uncertainty______C_Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Temperature_Uncertainty______C_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Temperature_Uncertainty______C_Null()
            Me(Me.tableTestcond._Temperature_Uncertainty______C_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Humidity____Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Humidity____Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Humidity____Null()
            Me(Me.tableTestcond._Humidity____Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Humidity_Uncertainty________Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Humidity_Uncertainty________Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Humidity_Uncertainty________Null()
            Me(Me.tableTestcond._Humidity_Uncertainty________Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Surface_Air_Velocity__m_s_Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Surface_Air_Velocity__m_s_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Surface_Air_Velocity__m_s_Null()
            Me(Me.tableTestcond._Surface_Air_Velocity__m_s_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTurbulent_Kinetic_EnergyNull() As Boolean
            Return Me.IsNull(Me.tableTestcond.Turbulent_Kinetic_EnergyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTurbulent_Kinetic_EnergyNull()
            Me(Me.tableTestcond.Turbulent_Kinetic_EnergyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Air_change_rate__1_h_Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Air_change_rate__1_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Air_change_rate__1_h_Null()
            Me(Me.tableTestcond._Air_change_rate__1_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Air_change_rate_uncertainty______1_h_Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Air_change_rate_uncertainty______1_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Air_change_rate_uncertainty______1_h_Null()
            Me(Me.tableTestcond._Air_change_rate_uncertainty______1_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTest_facility_construction_materialNull() As Boolean
            Return Me.IsNull(Me.tableTestcond.Test_facility_construction_materialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTest_facility_construction_materialNull()
            Me(Me.tableTestcond.Test_facility_construction_materialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Test_facility_volume__m_3_Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Test_facility_volume__m_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Test_facility_volume__m_3_Null()
            Me(Me.tableTestcond._Test_facility_volume__m_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTCondNotesNull() As Boolean
            Return Me.IsNull(Me.tableTestcond.TCondNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTCondNotesNull()
            Me(Me.tableTestcond.TCondNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Individual_VOC____2_ug_m_3_Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Individual_VOC____2_ug_m_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Individual_VOC____2_ug_m_3_Null()
            Me(Me.tableTestcond._Individual_VOC____2_ug_m_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Sum_VOC____10_ug_m_3_Null() As Boolean
            Return Me.IsNull(Me.tableTestcond._Sum_VOC____10_ug_m_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Sum_VOC____10_ug_m_3_Null()
            Me(Me.tableTestcond._Sum_VOC____10_ug_m_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetETestRows() As ETestRow()
            If (Me.Table.ChildRelations("TestcondETest") Is Nothing) Then
                Return New ETestRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TestcondETest")),ETestRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableTypes As TypesDataTable
        
    End Class
    
End Class
