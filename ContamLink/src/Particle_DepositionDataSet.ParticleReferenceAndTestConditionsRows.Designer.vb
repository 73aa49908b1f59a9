Partial Public Class Particle_DepositionDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParticleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticle.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Particle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticle.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Mean_Diameter__um_Null() As Boolean
            Return Me.IsNull(Me.tableParticle._Mean_Diameter__um_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Mean_Diameter__um_Null()
            Me(Me.tableParticle._Mean_Diameter__um_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Median_Diameter__um_Null() As Boolean
            Return Me.IsNull(Me.tableParticle._Median_Diameter__um_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Median_Diameter__um_Null()
            Me(Me.tableParticle._Median_Diameter__um_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_RangeMin__um_Null() As Boolean
            Return Me.IsNull(Me.tableParticle._RangeMin__um_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_RangeMin__um_Null()
            Me(Me.tableParticle._RangeMin__um_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_RangeMax__um_Null() As Boolean
            Return Me.IsNull(Me.tableParticle._RangeMax__um_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_RangeMax__um_Null()
            Me(Me.tableParticle._RangeMax__um_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Mean_Volume__um_3_Null() As Boolean
            Return Me.IsNull(Me.tableParticle._Mean_Volume__um_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Mean_Volume__um_3_Null()
            Me(Me.tableParticle._Mean_Volume__um_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_MedianVol__um_3_Null() As Boolean
            Return Me.IsNull(Me.tableParticle._MedianVol__um_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_MedianVol__um_3_Null()
            Me(Me.tableParticle._MedianVol__um_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableParticle.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableParticle.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDeposition_ParameterRows() As Deposition_ParameterRow()
            If (Me.Table.ChildRelations("ParticleDeposition Parameter") Is Nothing) Then
                Return New Deposition_ParameterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ParticleDeposition Parameter")),Deposition_ParameterRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ReferenceRow
        Inherits Global.System.Data.DataRow
        
        Private tableReference As ReferenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReference = CType(Me.Table,ReferenceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferenceID() As String
            Get
                Return CType(Me(Me.tableReference.ReferenceIDColumn),String)
            End Get
            Set
                Me(Me.tableReference.ReferenceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.Reference_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference Title' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Reference_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Authors() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.AuthorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Authors' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.AuthorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Publication_Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.Publication_YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Publication Year' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Publication_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Journal_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.Journal_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal Name' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Journal_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Complete_Citation() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.Complete_CitationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Complete Citation' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Complete_CitationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReference_TitleNull() As Boolean
            Return Me.IsNull(Me.tableReference.Reference_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReference_TitleNull()
            Me(Me.tableReference.Reference_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAuthorsNull() As Boolean
            Return Me.IsNull(Me.tableReference.AuthorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAuthorsNull()
            Me(Me.tableReference.AuthorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPublication_YearNull() As Boolean
            Return Me.IsNull(Me.tableReference.Publication_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPublication_YearNull()
            Me(Me.tableReference.Publication_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJournal_NameNull() As Boolean
            Return Me.IsNull(Me.tableReference.Journal_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJournal_NameNull()
            Me(Me.tableReference.Journal_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComplete_CitationNull() As Boolean
            Return Me.IsNull(Me.tableReference.Complete_CitationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComplete_CitationNull()
            Me(Me.tableReference.Complete_CitationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTest_FacilityRows() As Test_FacilityRow()
            If (Me.Table.ChildRelations("ReferenceTest Facility") Is Nothing) Then
                Return New Test_FacilityRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ReferenceTest Facility")),Test_FacilityRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Test_ConditionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTest_Conditions As Test_ConditionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTest_Conditions = CType(Me.Table,Test_ConditionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestCondID() As String
            Get
                Return CType(Me(Me.tableTest_Conditions.TestCondIDColumn),String)
            End Get
            Set
                Me(Me.tableTest_Conditions.TestCondIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestFacilityID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.TestFacilityIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestFacilityID' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.TestFacilityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Temperature___C_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Temperature___C_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature ( C)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Temperature___C_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _RelativeHumidity____() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._RelativeHumidity____Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelativeHumidity (%)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._RelativeHumidity____Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _AirChangeRates__1_h_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._AirChangeRates__1_h_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirChangeRates (1/h)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._AirChangeRates__1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _AirSpeed__m_s_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._AirSpeed__m_s_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirSpeed (m/s)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._AirSpeed__m_s_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _MixingTime__h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._MixingTime__h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixingTime (h)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._MixingTime__h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Mixer_Speed__rpm_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Mixer_Speed__rpm_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mixer Speed (rpm)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Mixer_Speed__rpm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flow_Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Flow_RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flow Rate' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Flow_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HVACFanStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.HVACFanStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HVACFanStatus' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.HVACFanStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirCleaner() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.AirCleanerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirCleaner' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.AirCleanerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FurnaceFilters() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.FurnaceFiltersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FurnaceFilters' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.FurnaceFiltersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GenerationMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.GenerationMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenerationMethod' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.GenerationMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Furnishings() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.FurnishingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Furnishings' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.FurnishingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wall_Texture() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Wall_TextureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wall Texture' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Wall_TextureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ceiling_Texture() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Ceiling_TextureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ceiling Texture' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Ceiling_TextureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Floor_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Floor_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Floor Type' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Floor_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Other_Textures() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Other_TexturesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other Textures' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Other_TexturesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
