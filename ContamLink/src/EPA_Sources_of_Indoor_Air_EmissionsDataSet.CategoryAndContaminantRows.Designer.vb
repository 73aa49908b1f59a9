Option Strict Off
Option Explicit On

Partial Public Class EPA_Sources_of_Indoor_Air_EmissionsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CategoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTypesRows() As TypesRow()
            If (Me.Table.ChildRelations("CategoryTypes") Is Nothing) Then
                Return New TypesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CategoryTypes")),TypesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ContaminantRow
        Inherits Global.System.Data.DataRow
        
        Private tableContaminant As ContaminantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContaminant = CType(Me.Table,ContaminantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contam_ID() As Integer
            Get
                Return CType(Me(Me.tableContaminant.Contam_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableContaminant.Contam_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ETest_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.ETest_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ETest_ID' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.ETest_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Model_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Model_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Model_ID' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Model_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Property_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Property_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_ID' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Property_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Max_emission_factor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Max_emission_factorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max emission factor' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Max_emission_factorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Max_emission_uncertainty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Max_emission_uncertaintyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max emission uncertainty' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Max_emission_uncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Min_emission_factor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Min_emission_factorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min emission factor' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Min_emission_factorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Min_emission_uncertainty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Min_emission_uncertaintyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min emission uncertainty' in table 'Contaminant' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Min_emission_uncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Median_emission_factor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Median_emission_factorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Median emission factor' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Median_emission_factorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Median_emission_uncertainty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Median_emission_uncertaintyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Median emission uncertainty' in table 'Contaminant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Median_emission_uncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mean_emission_factor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Mean_emission_factorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mean emission factor' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Mean_emission_factorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mean_emission_uncertainty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Mean_emission_uncertaintyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mean emission uncertainty' in table 'Contaminant' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Mean_emission_uncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_1' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_2' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_3' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_4' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_5' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_6' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_7' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_8' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_9' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coeff_10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Coeff_10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeff_10' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Coeff_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContamDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.ContamDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContamDescription' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.ContamDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Units() As String
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.UnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Measurement_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Measurement_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Measurement time' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Measurement_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Number_of_Measurements() As String
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Number_of_MeasurementsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number of Measurements' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Number_of_MeasurementsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Sampling_Period__h_() As String
            Get
                Try 
                    Return CType(Me(Me.tableContaminant._Sampling_Period__h_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sampling Period (h)' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant._Sampling_Period__h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Sample_Volume__m_3_() As String
            Get
                Try 
                    Return CType(Me(Me.tableContaminant._Sample_Volume__m_3_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sample Volume (m^3)' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant._Sample_Volume__m_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Analytical_Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableContaminant.Analytical_MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Analytical Method' in table 'Contaminant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContaminant.Analytical_MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquationRow() As EquationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EquationContaminant")),EquationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EquationContaminant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ETestRow() As ETestRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ETestContaminant")),ETestRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ETestContaminant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyRow() As PropertyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PropertyContaminant")),PropertyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PropertyContaminant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsETest_IDNull() As Boolean
            Return Me.IsNull(Me.tableContaminant.ETest_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetETest_IDNull()
            Me(Me.tableContaminant.ETest_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModel_IDNull() As Boolean
            Return Me.IsNull(Me.tableContaminant.Model_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModel_IDNull()
            Me(Me.tableContaminant.Model_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProperty_IDNull() As Boolean
            Return Me.IsNull(Me.tableContaminant.Property_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProperty_IDNull()
            Me(Me.tableContaminant.Property_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMax_emission_factorNull() As Boolean
            Return Me.IsNull(Me.tableContaminant.Max_emission_factorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMax_emission_factorNull()
            Me(Me.tableContaminant.Max_emission_factorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMax_emission_uncertaintyNull() As Boolean
            Return Me.IsNull(Me.tableContaminant.Max_emission_uncertaintyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMax_emission_uncertaintyNull()
            Me(Me.tableContaminant.Max_emission_uncertaintyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMin_emission_factorNull() As Boolean
            Return Me.IsNull(Me.tableContaminant.Min_emission_factorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMin_emission_factorNull()
            Me(Me.tableContaminant.Min_emission_factorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMin_emission_uncertaintyNull() As Boolean
            Return Me.IsNull(Me.tableContaminant.Min_emission_uncertaintyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMin_emission_uncertaintyNull()
            Me(Me.tableContaminant.Min_emission_uncertaintyColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
