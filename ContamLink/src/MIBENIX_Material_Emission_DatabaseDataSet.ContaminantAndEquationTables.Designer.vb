Option Strict Off
Option Explicit On

Partial Public Class MIBENIX_Material_Emission_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ContaminantDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContaminantRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContaminantRowDeleted As ContaminantRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddContaminantRow(ByVal row As ContaminantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddContaminantRow( _
                    ByVal _parentETestRowBy_AE83C166_9998_481A_8C7D_AA8DB265A3B1_ As ETestRow,  _
                    ByVal _parentEquationRowBy_4EDF081A_1A6D_404E_9F40_63A365246A13_ As EquationRow,  _
                    ByVal _parentPropertyRowBy_7D3B44C6_5CF7_4B7B_A3A1_66EDCDEF697D_ As PropertyRow,  _
                    ByVal Headspace_conc As Single,  _
                    ByVal Max_emission_factor As Single,  _
                    ByVal Nominal_emission_factor As Single,  _
                    ByVal T_factor As Single,  _
                    ByVal RH_factor As Single,  _
                    ByVal Time_scale_1 As Single,  _
                    ByVal Time_scale_2 As Single,  _
                    ByVal Coeff_1 As Single,  _
                    ByVal Coeff_2 As Single,  _
                    ByVal Coeff_3 As Single,  _
                    ByVal Coeff_4 As Single,  _
                    ByVal Coeff_5 As Single,  _
                    ByVal Coeff_6 As Single,  _
                    ByVal Coeff_7 As Single,  _
                    ByVal Coeff_8 As Single,  _
                    ByVal Coeff_9 As Single,  _
                    ByVal Coeff_10 As Single,  _
                    ByVal Property_ID As Integer,  _
                    ByVal ContamDescription As String,  _
                    ByVal Old_ID As Integer,  _
                    ByVal R2 As Double) As ContaminantRow
            Dim rowContaminantRow As ContaminantRow = CType(Me.NewRow,ContaminantRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Headspace_conc, Max_emission_factor, Nominal_emission_factor, T_factor, RH_factor, Time_scale_1, Time_scale_2, Coeff_1, Coeff_2, Coeff_3, Coeff_4, Coeff_5, Coeff_6, Coeff_7, Coeff_8, Coeff_9, Coeff_10, Property_ID, ContamDescription, Old_ID, R2}
            If (Not (_parentETestRowBy_AE83C166_9998_481A_8C7D_AA8DB265A3B1_) Is Nothing) Then
                columnValuesArray(1) = _parentETestRowBy_AE83C166_9998_481A_8C7D_AA8DB265A3B1_(0)
            End If
            If (Not (_parentEquationRowBy_4EDF081A_1A6D_404E_9F40_63A365246A13_) Is Nothing) Then
                columnValuesArray(2) = _parentEquationRowBy_4EDF081A_1A6D_404E_9F40_63A365246A13_(0)
            End If
            If (Not (_parentPropertyRowBy_7D3B44C6_5CF7_4B7B_A3A1_66EDCDEF697D_) Is Nothing) Then
                columnValuesArray(3) = _parentPropertyRowBy_7D3B44C6_5CF7_4B7B_A3A1_66EDCDEF697D_(1)
            End If
            rowContaminantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContaminantRow)
            Return rowContaminantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByContam_ID(ByVal Contam_ID As Integer) As ContaminantRow
            Return CType(Me.Rows.Find(New Object() {Contam_ID}),ContaminantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContaminantDataTable = CType(MyBase.Clone,ContaminantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContaminantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnContam_ID = MyBase.Columns("Contam_ID")
            Me.columnETest_ID = MyBase.Columns("ETest_ID")
            Me.columnModel_ID = MyBase.Columns("Model_ID")
            Me.columnCAS = MyBase.Columns("CAS")
            Me.columnHeadspace_conc = MyBase.Columns("Headspace conc")
            Me.columnMax_emission_factor = MyBase.Columns("Max emission factor")
            Me.columnNominal_emission_factor = MyBase.Columns("Nominal emission factor")
            Me.columnT_factor = MyBase.Columns("T factor")
            Me.columnRH_factor = MyBase.Columns("RH factor")
            Me.columnTime_scale_1 = MyBase.Columns("Time scale 1")
            Me.columnTime_scale_2 = MyBase.Columns("Time scale 2")
            Me.columnCoeff_1 = MyBase.Columns("Coeff_1")
            Me.columnCoeff_2 = MyBase.Columns("Coeff_2")
            Me.columnCoeff_3 = MyBase.Columns("Coeff_3")
            Me.columnCoeff_4 = MyBase.Columns("Coeff_4")
            Me.columnCoeff_5 = MyBase.Columns("Coeff_5")
            Me.columnCoeff_6 = MyBase.Columns("Coeff_6")
            Me.columnCoeff_7 = MyBase.Columns("Coeff_7")
            Me.columnCoeff_8 = MyBase.Columns("Coeff_8")
            Me.columnCoeff_9 = MyBase.Columns("Coeff_9")
            Me.columnCoeff_10 = MyBase.Columns("Coeff_10")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnContamDescription = MyBase.Columns("ContamDescription")
            Me.columnOld_ID = MyBase.Columns("Old_ID")
            Me.columnR2 = MyBase.Columns("R2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnContam_ID = New Global.System.Data.DataColumn("Contam_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContam_ID)
            Me.columnETest_ID = New Global.System.Data.DataColumn("ETest_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETest_ID)
            Me.columnModel_ID = New Global.System.Data.DataColumn("Model_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel_ID)
            Me.columnCAS = New Global.System.Data.DataColumn("CAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAS)
            Me.columnHeadspace_conc = New Global.System.Data.DataColumn("Headspace conc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadspace_conc)
            Me.columnMax_emission_factor = New Global.System.Data.DataColumn("Max emission factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_emission_factor)
            Me.columnNominal_emission_factor = New Global.System.Data.DataColumn("Nominal emission factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominal_emission_factor)
            Me.columnT_factor = New Global.System.Data.DataColumn("T factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_factor)
            Me.columnRH_factor = New Global.System.Data.DataColumn("RH factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRH_factor)
            Me.columnTime_scale_1 = New Global.System.Data.DataColumn("Time scale 1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime_scale_1)
            Me.columnTime_scale_2 = New Global.System.Data.DataColumn("Time scale 2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime_scale_2)
            Me.columnCoeff_1 = New Global.System.Data.DataColumn("Coeff_1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_1)
            Me.columnCoeff_2 = New Global.System.Data.DataColumn("Coeff_2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_2)
            Me.columnCoeff_3 = New Global.System.Data.DataColumn("Coeff_3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_3)
            Me.columnCoeff_4 = New Global.System.Data.DataColumn("Coeff_4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_4)
            Me.columnCoeff_5 = New Global.System.Data.DataColumn("Coeff_5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_5)
            Me.columnCoeff_6 = New Global.System.Data.DataColumn("Coeff_6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_6)
            Me.columnCoeff_7 = New Global.System.Data.DataColumn("Coeff_7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_7)
            Me.columnCoeff_8 = New Global.System.Data.DataColumn("Coeff_8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_8)
            Me.columnCoeff_9 = New Global.System.Data.DataColumn("Coeff_9", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_9)
            Me.columnCoeff_10 = New Global.System.Data.DataColumn("Coeff_10", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeff_10)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnContamDescription = New Global.System.Data.DataColumn("ContamDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContamDescription)
            Me.columnOld_ID = New Global.System.Data.DataColumn("Old_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOld_ID)
            Me.columnR2 = New Global.System.Data.DataColumn("R2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContam_ID}, true))
            Me.columnContam_ID.AutoIncrement = true
            Me.columnContam_ID.AutoIncrementSeed = -1
            Me.columnContam_ID.AutoIncrementStep = -1
            Me.columnContam_ID.AllowDBNull = false
            Me.columnContam_ID.Unique = true
            Me.columnCAS.MaxLength = 11
            Me.columnContamDescription.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewContaminantRow() As ContaminantRow
            Return CType(Me.NewRow,ContaminantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContaminantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContaminantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContaminantRowChangedEvent) Is Nothing) Then
                RaiseEvent ContaminantRowChanged(Me, New ContaminantRowChangeEvent(CType(e.Row,ContaminantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContaminantRowChangingEvent) Is Nothing) Then
                RaiseEvent ContaminantRowChanging(Me, New ContaminantRowChangeEvent(CType(e.Row,ContaminantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContaminantRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContaminantRowDeleted(Me, New ContaminantRowChangeEvent(CType(e.Row,ContaminantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContaminantRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContaminantRowDeleting(Me, New ContaminantRowChangeEvent(CType(e.Row,ContaminantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveContaminantRow(ByVal row As ContaminantRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MIBENIX_Material_Emission_DatabaseDataSet = New MIBENIX_Material_Emission_DatabaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ContaminantDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EquationDataTable
        Inherits Global.System.Data.TypedTableBase(Of EquationRow)
        
        Private columnEquation_ID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnEquation As Global.System.Data.DataColumn
        
        Private columnNoOfCoef As Global.System.Data.DataColumn
        
        Private columnA1 As Global.System.Data.DataColumn
        
        Private columnA2 As Global.System.Data.DataColumn
        
        Private columnA3 As Global.System.Data.DataColumn
        
        Private columnA4 As Global.System.Data.DataColumn
        
        Private columnA5 As Global.System.Data.DataColumn
        
        Private columnA6 As Global.System.Data.DataColumn
        
        Private columnA7 As Global.System.Data.DataColumn
        
        Private columnA8 As Global.System.Data.DataColumn
        
        Private columnA9 As Global.System.Data.DataColumn
        
        Private columnA10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Equation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Equation_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquation_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoOfCoefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfCoef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EquationRow
            Get
                Return CType(Me.Rows(index),EquationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquationRowChanging As EquationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquationRowChanged As EquationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquationRowDeleting As EquationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquationRowDeleted As EquationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEquationRow(ByVal row As EquationRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
