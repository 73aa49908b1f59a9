Option Strict Off
Option Explicit On

Partial Public Class MIBENIX_Material_Emission_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "MIBENIX_Material_Emission_DatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MIBENIX_Material_Emission_DatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableContaminant = New ContaminantDataTable()
        MyBase.Tables.Add(Me.tableContaminant)
        Me.tableEquation = New EquationDataTable()
        MyBase.Tables.Add(Me.tableEquation)
        Me.tableETest = New ETestDataTable()
        MyBase.Tables.Add(Me.tableETest)
        Me.tableLitrature = New LitratureDataTable()
        MyBase.Tables.Add(Me.tableLitrature)
        Me.tableMaterial = New MaterialDataTable()
        MyBase.Tables.Add(Me.tableMaterial)
        Me.tableMCategory = New MCategoryDataTable()
        MyBase.Tables.Add(Me.tableMCategory)
        Me.tableMFDivision = New MFDivisionDataTable()
        MyBase.Tables.Add(Me.tableMFDivision)
        Me.tableMFSubdiv = New MFSubdivDataTable()
        MyBase.Tables.Add(Me.tableMFSubdiv)
        Me.tableMSubcat = New MSubcatDataTable()
        MyBase.Tables.Add(Me.tableMSubcat)
        Me.tableProperty = New PropertyDataTable()
        MyBase.Tables.Add(Me.tableProperty)
        Me.tableRawdata = New RawdataDataTable()
        MyBase.Tables.Add(Me.tableRawdata)
        Me.tableTestcond = New TestcondDataTable()
        MyBase.Tables.Add(Me.tableTestcond)
        Me.tableTestRec = New TestRecDataTable()
        MyBase.Tables.Add(Me.tableTestRec)
        Me.tableUniformat = New UniformatDataTable()
        MyBase.Tables.Add(Me.tableUniformat)
        Me.tablewetordry = New wetordryDataTable()
        MyBase.Tables.Add(Me.tablewetordry)
        Me.tableContaminant1 = New Contaminant1DataTable()
        MyBase.Tables.Add(Me.tableContaminant1)
        Me._relation_4EDF081A_1A6D_404E_9F40_63A365246A13_ = New Global.System.Data.DataRelation("{4EDF081A-1A6D-404E-9F40-63A365246A13}", New Global.System.Data.DataColumn() {Me.tableEquation.Equation_IDColumn}, New Global.System.Data.DataColumn() {Me.tableContaminant.Model_IDColumn}, false)
        Me.Relations.Add(Me._relation_4EDF081A_1A6D_404E_9F40_63A365246A13_)
        Me._relation_7D3B44C6_5CF7_4B7B_A3A1_66EDCDEF697D_ = New Global.System.Data.DataRelation("{7D3B44C6-5CF7-4B7B-A3A1-66EDCDEF697D}", New Global.System.Data.DataColumn() {Me.tableProperty.CASColumn}, New Global.System.Data.DataColumn() {Me.tableContaminant.CASColumn}, false)
        Me.Relations.Add(Me._relation_7D3B44C6_5CF7_4B7B_A3A1_66EDCDEF697D_)
        Me._relation_AE83C166_9998_481A_8C7D_AA8DB265A3B1_ = New Global.System.Data.DataRelation("{AE83C166-9998-481A-8C7D-AA8DB265A3B1}", New Global.System.Data.DataColumn() {Me.tableETest.ETest_IDColumn}, New Global.System.Data.DataColumn() {Me.tableContaminant.ETest_IDColumn}, false)
        Me.Relations.Add(Me._relation_AE83C166_9998_481A_8C7D_AA8DB265A3B1_)
        Me._relation_3944264F_927B_49CD_831F_7F3A6AA4460A_ = New Global.System.Data.DataRelation("{3944264F-927B-49CD-831F-7F3A6AA4460A}", New Global.System.Data.DataColumn() {Me.tableMaterial.MaterialType_IDColumn}, New Global.System.Data.DataColumn() {Me.tableETest.MaterialType_IDColumn}, false)
        Me.Relations.Add(Me._relation_3944264F_927B_49CD_831F_7F3A6AA4460A_)
        Me._relation_8577A6CF_74E5_4F33_B9DB_D13AE0F889DB_ = New Global.System.Data.DataRelation("{8577A6CF-74E5-4F33-B9DB-D13AE0F889DB}", New Global.System.Data.DataColumn() {Me.tableTestcond.TestCond_IDColumn}, New Global.System.Data.DataColumn() {Me.tableETest.TestCond_IDColumn}, false)
        Me.Relations.Add(Me._relation_8577A6CF_74E5_4F33_B9DB_D13AE0F889DB_)
        Me._relation_A74D25B4_BFED_4740_BA10_B25F5278F48D_ = New Global.System.Data.DataRelation("{A74D25B4-BFED-4740-BA10-B25F5278F48D}", New Global.System.Data.DataColumn() {Me.tableMCategory.MCat_IDColumn}, New Global.System.Data.DataColumn() {Me.tableMaterial.MCat_IDColumn}, false)
        Me.Relations.Add(Me._relation_A74D25B4_BFED_4740_BA10_B25F5278F48D_)
        Me._relation_B2F25EA3_92EC_4A7B_986E_809C19CBDCF7_ = New Global.System.Data.DataRelation("{B2F25EA3-92EC-4A7B-986E-809C19CBDCF7}", New Global.System.Data.DataColumn() {Me.tableMFDivision.MFDiv_IDColumn}, New Global.System.Data.DataColumn() {Me.tableMaterial.MFDiv_IDColumn}, false)
        Me.Relations.Add(Me._relation_B2F25EA3_92EC_4A7B_986E_809C19CBDCF7_)
        Me._relation_B6F23963_4302_4C33_B7A9_7FFF973E3739_ = New Global.System.Data.DataRelation("{B6F23963-4302-4C33-B7A9-7FFF973E3739}", New Global.System.Data.DataColumn() {Me.tableMFSubdiv.MFSubdiv_IDColumn}, New Global.System.Data.DataColumn() {Me.tableMaterial.MFSubdiv_IDColumn}, false)
        Me.Relations.Add(Me._relation_B6F23963_4302_4C33_B7A9_7FFF973E3739_)
        Me._relation_EA8C9C4C_A1A0_4BF5_A350_98E8A87BF193_ = New Global.System.Data.DataRelation("{EA8C9C4C-A1A0-4BF5-A350-98E8A87BF193}", New Global.System.Data.DataColumn() {Me.tablewetordry.wetordry_idColumn}, New Global.System.Data.DataColumn() {Me.tableMaterial.wetordry_idColumn}, false)
        Me.Relations.Add(Me._relation_EA8C9C4C_A1A0_4BF5_A350_98E8A87BF193_)
        Me._relation_EB04AD77_E31D_4CFE_8208_383575AB783B_ = New Global.System.Data.DataRelation("{EB04AD77-E31D-4CFE-8208-383575AB783B}", New Global.System.Data.DataColumn() {Me.tableMSubcat.MSubcat_IDColumn}, New Global.System.Data.DataColumn() {Me.tableMaterial.MSubcat_IDColumn}, false)
        Me.Relations.Add(Me._relation_EB04AD77_E31D_4CFE_8208_383575AB783B_)
        Me._relation_950F1A98_8872_4AEB_B5F5_C9D75097A679_ = New Global.System.Data.DataRelation("{950F1A98-8872-4AEB-B5F5-C9D75097A679}", New Global.System.Data.DataColumn() {Me.tableMFDivision.MFDiv_IDColumn}, New Global.System.Data.DataColumn() {Me.tableMFSubdiv.MFDiv_IDColumn}, false)
        Me.Relations.Add(Me._relation_950F1A98_8872_4AEB_B5F5_C9D75097A679_)
        Me._relation_D89B05F0_2524_4483_BB59_82483CD7A9D2_ = New Global.System.Data.DataRelation("{D89B05F0-2524-4483-BB59-82483CD7A9D2}", New Global.System.Data.DataColumn() {Me.tableMCategory.MCat_IDColumn}, New Global.System.Data.DataColumn() {Me.tableMSubcat.MCat_IDColumn}, false)
        Me.Relations.Add(Me._relation_D89B05F0_2524_4483_BB59_82483CD7A9D2_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As MIBENIX_Material_Emission_DatabaseDataSet = New MIBENIX_Material_Emission_DatabaseDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ContaminantRowChangeEventHandler(ByVal sender As Object, ByVal e As ContaminantRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EquationRowChangeEventHandler(ByVal sender As Object, ByVal e As EquationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ETestRowChangeEventHandler(ByVal sender As Object, ByVal e As ETestRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LitratureRowChangeEventHandler(ByVal sender As Object, ByVal e As LitratureRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaterialRowChangeEventHandler(ByVal sender As Object, ByVal e As MaterialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As MCategoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MFDivisionRowChangeEventHandler(ByVal sender As Object, ByVal e As MFDivisionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MFSubdivRowChangeEventHandler(ByVal sender As Object, ByVal e As MFSubdivRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MSubcatRowChangeEventHandler(ByVal sender As Object, ByVal e As MSubcatRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PropertyRowChangeEventHandler(ByVal sender As Object, ByVal e As PropertyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TestcondRowChangeEventHandler(ByVal sender As Object, ByVal e As TestcondRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TestRecRowChangeEventHandler(ByVal sender As Object, ByVal e As TestRecRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UniformatRowChangeEventHandler(ByVal sender As Object, ByVal e As UniformatRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub wetordryRowChangeEventHandler(ByVal sender As Object, ByVal e As wetordryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Contaminant1RowChangeEventHandler(ByVal sender As Object, ByVal e As Contaminant1RowChangeEvent)
    
End Class
