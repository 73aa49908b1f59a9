Partial Public Class Particle_DepositionDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Deposition_ParameterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepositionParameterID() As Integer
            Get
                Return CType(Me(Me.tableDeposition_Parameter.DepositionParameterIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDeposition_Parameter.DepositionParameterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestCondID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter.TestCondIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestCondID' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter.TestCondIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParticleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter.ParticleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticleID' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter.ParticleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Total_Decay_Rate__1_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter._Total_Decay_Rate__1_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Decay Rate (1/h)' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter._Total_Decay_Rate__1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Air_Change_Rate__1_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter._Air_Change_Rate__1_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Air Change Rate (1/h)' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter._Air_Change_Rate__1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _DepositionVelocity__m_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter._DepositionVelocity__m_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositionVelocity (m/h)' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter._DepositionVelocity__m_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Standard_Deviation_Velocity__m_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter._Standard_Deviation_Velocity__m_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Standard Deviation Velocity (m/h)' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter._Standard_Deviation_Velocity__m_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _DepositionRate__1_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter._DepositionRate__1_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositionRate (1/h)' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter._DepositionRate__1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Standard_Deviation__1_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter._Standard_Deviation__1_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Standard Deviation (1/h)' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter._Standard_Deviation__1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Standard_Error__1_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter._Standard_Error__1_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Standard Error (1/h)' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter._Standard_Error__1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Number_of_Experiments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter.Number_of_ExperimentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number of Experiments' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter.Number_of_ExperimentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Particle_Analysis_Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter.Particle_Analysis_MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Particle Analysis Method' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter.Particle_Analysis_MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Method_of_Determination_of_Deposition_Parameters() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter.Method_of_Determination_of_Deposition_ParametersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method of Determination of Deposition Parameters' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter.Method_of_Determination_of_Deposition_ParametersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _maximum_initial_concentration____cm_3_() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter._maximum_initial_concentration____cm_3_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maximum initial concentration (#/cm^3)' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter._maximum_initial_concentration____cm_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Deposition Parameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParticleRow() As ParticleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ParticleDeposition Parameter")),ParticleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ParticleDeposition Parameter"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_ConditionsRow() As Test_ConditionsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Test ConditionsDeposition Parameter")),Test_ConditionsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Test ConditionsDeposition Parameter"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTestCondIDNull() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter.TestCondIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTestCondIDNull()
            Me(Me.tableDeposition_Parameter.TestCondIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParticleIDNull() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter.ParticleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParticleIDNull()
            Me(Me.tableDeposition_Parameter.ParticleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Total_Decay_Rate__1_h_Null() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter._Total_Decay_Rate__1_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Total_Decay_Rate__1_h_Null()
            Me(Me.tableDeposition_Parameter._Total_Decay_Rate__1_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Air_Change_Rate__1_h_Null() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter._Air_Change_Rate__1_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Air_Change_Rate__1_h_Null()
            Me(Me.tableDeposition_Parameter._Air_Change_Rate__1_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_DepositionVelocity__m_h_Null() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter._DepositionVelocity__m_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_DepositionVelocity__m_h_Null()
            Me(Me.tableDeposition_Parameter._DepositionVelocity__m_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Standard_Deviation_Velocity__m_h_Null() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter._Standard_Deviation_Velocity__m_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Standard_Deviation_Velocity__m_h_Null()
            Me(Me.tableDeposition_Parameter._Standard_Deviation_Velocity__m_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_DepositionRate__1_h_Null() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter._DepositionRate__1_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_DepositionRate__1_h_Null()
            Me(Me.tableDeposition_Parameter._DepositionRate__1_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Standard_Deviation__1_h_Null() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter._Standard_Deviation__1_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Standard_Deviation__1_h_Null()
            Me(Me.tableDeposition_Parameter._Standard_Deviation__1_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Standard_Error__1_h_Null() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter._Standard_Error__1_h_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Standard_Error__1_h_Null()
            Me(Me.tableDeposition_Parameter._Standard_Error__1_h_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumber_of_ExperimentsNull() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter.Number_of_ExperimentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumber_of_ExperimentsNull()
            Me(Me.tableDeposition_Parameter.Number_of_ExperimentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParticle_Analysis_MethodNull() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter.Particle_Analysis_MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParticle_Analysis_MethodNull()
            Me(Me.tableDeposition_Parameter.Particle_Analysis_MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMethod_of_Determination_of_Deposition_ParametersNull() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter.Method_of_Determination_of_Deposition_ParametersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMethod_of_Determination_of_Deposition_ParametersNull()
            Me(Me.tableDeposition_Parameter.Method_of_Determination_of_Deposition_ParametersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_maximum_initial_concentration____cm_3_Null() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter._maximum_initial_concentration____cm_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_maximum_initial_concentration____cm_3_Null()
            Me(Me.tableDeposition_Parameter._maximum_initial_concentration____cm_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableDeposition_Parameter.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ParticleRow
        Inherits Global.System.Data.DataRow
        
        Private tableParticle As ParticleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticle = CType(Me.Table,ParticleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParticleID() As String
            Get
                Return CType(Me(Me.tableParticle.ParticleIDColumn),String)
            End Get
            Set
                Me(Me.tableParticle.ParticleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Mean_Diameter__um_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableParticle._Mean_Diameter__um_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mean Diameter (um)' in table 'Particle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticle._Mean_Diameter__um_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Median_Diameter__um_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableParticle._Median_Diameter__um_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Median Diameter (um)' in table 'Particle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticle._Median_Diameter__um_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _RangeMin__um_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableParticle._RangeMin__um_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RangeMin (um)' in table 'Particle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticle._RangeMin__um_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _RangeMax__um_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableParticle._RangeMax__um_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RangeMax (um)' in table 'Particle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticle._RangeMax__um_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Mean_Volume__um_3_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableParticle._Mean_Volume__um_3_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mean Volume (um^3)' in table 'Particle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticle._Mean_Volume__um_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _MedianVol__um_3_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableParticle._MedianVol__um_3_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedianVol (um^3)' in table 'Particle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticle._MedianVol__um_3_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
