Partial Public Class Combustion_Source_StrengthDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Facility_SpecsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltitudeNull()
            Me(Me.tableFacility_Specs.AltitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Internal_Surface_Area__m_2_Null() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs._Internal_Surface_Area__m_2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Internal_Surface_Area__m_2_Null()
            Me(Me.tableFacility_Specs._Internal_Surface_Area__m_2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypes_of_SurfacesNull() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs.Types_of_SurfacesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypes_of_SurfacesNull()
            Me(Me.tableFacility_Specs.Types_of_SurfacesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Volume__m_3_Null() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs._Volume__m_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Volume__m_3_Null()
            Me(Me.tableFacility_Specs._Volume__m_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Floor_Area__m_2_Null() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs._Floor_Area__m_2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Floor_Area__m_2_Null()
            Me(Me.tableFacility_Specs._Floor_Area__m_2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Area_Volume_ratio__1_m_Null() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs._Area_Volume_ratio__1_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Area_Volume_ratio__1_m_Null()
            Me(Me.tableFacility_Specs._Area_Volume_ratio__1_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsType_of_Mixing_FansNull() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs.Type_of_Mixing_FansColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetType_of_Mixing_FansNull()
            Me(Me.tableFacility_Specs.Type_of_Mixing_FansColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsType_of_Air_Cleaning_devicesNull() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs.Type_of_Air_Cleaning_devicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetType_of_Air_Cleaning_devicesNull()
            Me(Me.tableFacility_Specs.Type_of_Air_Cleaning_devicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSampling_LocationsNull() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs.Sampling_LocationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSampling_LocationsNull()
            Me(Me.tableFacility_Specs.Sampling_LocationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableFacility_Specs.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReference_IDNull() As Boolean
            Return Me.IsNull(Me.tableFacility_Specs.Reference_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReference_IDNull()
            Me(Me.tableFacility_Specs.Reference_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAppliance_SpecsRows() As Appliance_SpecsRow()
            If (Me.Table.ChildRelations("Facility SpecsAppliance Specs") Is Nothing) Then
                Return New Appliance_SpecsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Facility SpecsAppliance Specs")),Appliance_SpecsRow())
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
        Public Property Ref_ID() As Integer
            Get
                Return CType(Me(Me.tableReference.Ref_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableReference.Ref_IDColumn) = value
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
        Public Property Degree_of_Reference() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReference.Degree_of_ReferenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Degree of Reference' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Degree_of_ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference_Abbreviation() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.Reference_AbbreviationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference Abbreviation' in table 'Reference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.Reference_AbbreviationColumn) = value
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
        Public Function IsDegree_of_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableReference.Degree_of_ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDegree_of_ReferenceNull()
            Me(Me.tableReference.Degree_of_ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReference_AbbreviationNull() As Boolean
            Return Me.IsNull(Me.tableReference.Reference_AbbreviationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReference_AbbreviationNull()
            Me(Me.tableReference.Reference_AbbreviationColumn) = Global.System.Convert.DBNull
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
        Public Function GetFacility_SpecsRows() As Facility_SpecsRow()
            If (Me.Table.ChildRelations("ReferenceFacility Specs") Is Nothing) Then
                Return New Facility_SpecsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ReferenceFacility Specs")),Facility_SpecsRow())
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
        Public Property Testcond_ID() As Integer
            Get
                Return CType(Me(Me.tableTest_Conditions.Testcond_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTest_Conditions.Testcond_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_Conditons_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Test_Conditons_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Test Conditons Name' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Test_Conditons_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Number_of_Units_Tested() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Number_of_Units_TestedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number of Units Tested' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Number_of_Units_TestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Duration__h_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Duration__h_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration (h)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Duration__h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duration_Subperiods() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Duration_SubperiodsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration Subperiods' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Duration_SubperiodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Indoor_Temperature___C_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Indoor_Temperature___C_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indoor Temperature ( C)' in table 'Test Conditions' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Indoor_Temperature___C_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Indoor_Temperature_Uncertainty______C_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Indoor_Temperature_Uncertainty______C_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indoor Temperature Uncertainty (+/- C)' in table 'Test Condi"& _ 
                            "tions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Indoor_Temperature_Uncertainty______C_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Relative_Humidity____() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Relative_Humidity____Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relative Humidity (%)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Relative_Humidity____Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Relative_Humidity_Uncertainty________() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Relative_Humidity_Uncertainty________Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relative Humidity Uncertainty (+/- %)' in table 'Test Conditi"& _ 
                            "ons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Relative_Humidity_Uncertainty________Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Airflow_Rate__m_3_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Airflow_Rate__m_3_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Airflow Rate (m^3/h)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Airflow_Rate__m_3_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Air_Change_Rate__1_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Air_Change_Rate__1_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Air Change Rate (1/h)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Air_Change_Rate__1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Air_Change_Rate_Uncertainty______1_h_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Air_Change_Rate_Uncertainty______1_h_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Air Change Rate Uncertainty (+/- 1/h)' in table 'Test Conditio"& _ 
                            "ns' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Air_Change_Rate_Uncertainty______1_h_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Air_Speed__m_s_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions._Air_Speed__m_s_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Air Speed (m/s)' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions._Air_Speed__m_s_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
