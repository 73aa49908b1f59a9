Option Strict Off
Option Explicit On

Partial Public Class Partition_CoefficientsDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ReferenceRow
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
        Public Property Reference_ID() As String
            Get
                Return CType(Me(Me.tableReference.Reference_IDColumn),String)
            End Get
            Set
                Me(Me.tableReference.Reference_IDColumn) = value
            End Set
        End Property
        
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
        Public Property Test_Conditions_ID() As String
            Get
                Return CType(Me(Me.tableTest_Conditions.Test_Conditions_IDColumn),String)
            End Get
            Set
                Me(Me.tableTest_Conditions.Test_Conditions_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_Facility() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Conditions.Test_FacilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Test Facility' in table 'Test Conditions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Conditions.Test_FacilityColumn) = value
            End Set
        End Property
        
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
        Public Property Test_Facility_ID() As String
            Get
                Return CType(Me(Me.tableTest_Facility.Test_Facility_IDColumn),String)
            End Get
            Set
                Me(Me.tableTest_Facility.Test_Facility_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableTest_Facility.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'Test Facility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTest_Facility.ReferenceColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Partition_Coefficient1Row
        Inherits Global.System.Data.DataRow
        
        Private tablePartition_Coefficient1 As Partition_Coefficient1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePartition_Coefficient1 = CType(Me.Table,Partition_Coefficient1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Partition_Coefficient_ID() As Integer
            Get
                Return CType(Me(Me.tablePartition_Coefficient1.Partition_Coefficient_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePartition_Coefficient1.Partition_Coefficient_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Chemical_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartition_Coefficient1.Chemical_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chemical_Name' in table 'Partition Coefficient1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartition_Coefficient1.Chemical_NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
