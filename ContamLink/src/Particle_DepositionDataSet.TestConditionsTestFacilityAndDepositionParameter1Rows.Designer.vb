Option Strict Off
Option Explicit On

Partial Public Class Particle_DepositionDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Test_ConditionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Total_Surface_Area_Volume_Ratio__1_m_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Total_Surface_Area_Volume_Ratio__1_m_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Surface Area/Volume Ratio (1/m)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Total_Surface_Area_Volume_Ratio__1_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Particle_Shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Particle_ShapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Particle Shape' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Particle_ShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParticleComposition() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.ParticleCompositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticleComposition' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.ParticleCompositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Particles_Neutralized() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Particles_NeutralizedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Particles Neutralized' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Particles_NeutralizedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Density__g_cm_3_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Density__g_cm_3_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Density (g/cm^3)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Density__g_cm_3_Column) = value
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
        Public Function Is_Temperature___C_Null() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions._Temperature___C_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Temperature___C_Null()
            Me(Me.tableTest_Conditions._Temperature___C_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableTest_Conditions.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableTest_Conditions.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDeposition_ParameterRows() As Deposition_ParameterRow()
            If (Me.Table.ChildRelations("Test ConditionsDeposition Parameter") Is Nothing) Then
                Return New Deposition_ParameterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Test ConditionsDeposition Parameter")),Deposition_ParameterRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Test_FacilityRow
        Inherits Global.System.Data.DataRow
        
        Private tableTest_Facility As Test_FacilityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTest_Facility = CType(Me.Table,Test_FacilityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestFacilityID() As String
            Get
                Return CType(Me(Me.tableTest_Facility.TestFacilityIDColumn),String)
            End Get
            Set
                Me(Me.tableTest_Facility.TestFacilityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferenceID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility.ReferenceIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceID' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility.ReferenceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestFacilityType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility.TestFacilityTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestFacilityType' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility.TestFacilityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestFacilityLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility.TestFacilityLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestFacilityLocation' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility.TestFacilityLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Volume__m_3_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility._Volume__m_3_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Volume (m^3)' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility._Volume__m_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Floor_Area__m_2_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility._Floor_Area__m_2_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Floor Area (m^2)' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility._Floor_Area__m_2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Ceiling_Height__m_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility._Ceiling_Height__m_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ceiling Height (m)' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility._Ceiling_Height__m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Area_Volume_Ratio__1_m_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility._Area_Volume_Ratio__1_m_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area/Volume Ratio (1/m)' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility._Area_Volume_Ratio__1_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestFacilityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility.TestFacilityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestFacilityDescription' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility.TestFacilityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mixing_Mechanism() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility.Mixing_MechanismColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mixing Mechanism' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility.Mixing_MechanismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferenceRow() As ReferenceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ReferenceTest Facility")),ReferenceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ReferenceTest Facility"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReferenceIDNull() As Boolean
            Return Me.IsNull(Me.tableTest_Facility.ReferenceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReferenceIDNull()
            Me(Me.tableTest_Facility.ReferenceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Volume__m_3_Null() As Boolean
            Return Me.IsNull(Me.tableTest_Facility._Volume__m_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Volume__m_3_Null()
            Me(Me.tableTest_Facility._Volume__m_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Floor_Area__m_2_Null() As Boolean
            Return Me.IsNull(Me.tableTest_Facility._Floor_Area__m_2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Floor_Area__m_2_Null()
            Me(Me.tableTest_Facility._Floor_Area__m_2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableTest_Facility.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableTest_Facility.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Deposition_Parameter1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDeposition_Parameter1 As Deposition_Parameter1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeposition_Parameter1 = CType(Me.Table,Deposition_Parameter1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepositionParameterID() As Integer
            Get
                Return CType(Me(Me.tableDeposition_Parameter1.DepositionParameterIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDeposition_Parameter1.DepositionParameterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParticleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeposition_Parameter1.ParticleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticleID' in table 'Deposition Parameter1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeposition_Parameter1.ParticleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParticleIDNull() As Boolean
            Return Me.IsNull(Me.tableDeposition_Parameter1.ParticleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParticleIDNull()
            Me(Me.tableDeposition_Parameter1.ParticleIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
