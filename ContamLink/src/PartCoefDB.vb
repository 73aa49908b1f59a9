' Loads seven tables of a partition-coefficient database from an Access file into a typed dataset
' when the object is built. Every later lookup is answered from that in-memory copy, except two
' searches that query the file again. The constructor reuses one adapter and one select command:
' before each Fill it swaps the command text and adds a single table mapping, and it clears the
' mapping afterwards. The searches follow the same pattern into a scratch table, Partition
' Coefficient1, and then empty it. Foreign-key columns hold IDs, so the builders below chain
' FindBy calls from a partition coefficient to its related rows. They then flatten those rows into
' caption/value pairs grouped under section headers.
Imports System.Data.OleDb

Public Class PartCoefDB
    ''' <summary>
    ''' Base query for SearchPCDB. It inner-joins each partition coefficient to its chemical, test
    ''' conditions, test facility, material, material type and reference, so only coefficients whose
    ''' whole chain of links resolves can come back. The caller's appended clause may filter on any
    ''' column of the seven joined tables. Access SQL needs each join after the first wrapped in
    ''' parentheses, hence the five that open the FROM list. The trailing space lets the appended
    ''' clause follow directly.
    ''' </summary>
    Private PcSelect As String = _
        "SELECT [Partition Coefficient ID] FROM ((((([Partition Coefficient] " & _
        "INNER JOIN Chemical " & _
        "ON [Partition Coefficient].[Chemical Name]=[Chemical].[Chemical ID]) " & _
        "INNER JOIN [Test Conditions] " & _
        "ON [Partition Coefficient].[Test Conditions]=[Test Conditions].[Test Conditions ID]) " & _
        "INNER JOIN [Test Facility] " & _
        "ON [Test Conditions].[Test Facility]=[Test Facility].[Test Facility ID]) " & _
        "INNER JOIN Material " & _
        "ON [Partition Coefficient].[Material Name]=[Material].[Material ID]) " & _
        "INNER JOIN [Material Type] " & _
        "ON [Material].[Material Type]=[Material Type].[Material type ID]) " & _
        "INNER JOIN Reference " & _
        "ON [Test Facility].[Reference]=[Reference].[Reference ID] "
    ''' <summary>
    ''' Becomes True only at the end of New, after all seven Fill calls have returned. The Friend
    ''' builders and FillSearchLists check it and return Nothing, or simply return, while it is
    ''' False.
    ''' </summary>
    Private bolIsInitialized As Boolean = False
    ''' <summary>
    ''' The adapter opens this connection for each Fill and closes it again, so it is not held open
    ''' between calls.
    ''' </summary>
    Private WithEvents conPCDB As New OleDbConnection
    Private strDatabaseFilename As String
    ''' <summary>
    ''' In-memory copy of the seven tables that all lookups read. It is loaded once in New and not
    ''' refreshed from the file afterwards. Its scratch table Partition Coefficient1 is filled and
    ''' emptied within each search call.
    ''' </summary>
    Private WithEvents dsPCDB As Partition_CoefficientsDataSet
   ''' <summary>
   ''' One adapter serves every Fill. Its TableMappings decide which dataset table receives the
   ''' rows, so exactly one mapping for the source name "Table" must be present during each Fill and
   ''' removed afterwards.
   ''' </summary>
   Private WithEvents daPCDB As OleDbDataAdapter
    ''' <summary>
    ''' Shared select command for the adapter. Each loading step and each search overwrites
    ''' CommandText before filling, so the text left behind is always that of the last query run.
    ''' </summary>
    Private WithEvents comSelectCommand As OleDbCommand

    ''' <summary>
    ''' Distinct IDs gathered by FillSearchLists from a set of search results. All six stay Nothing
    ''' until that method first runs. Each call then points SearchPartCoefList at the caller's list
    ''' and replaces the other five with new lists.
    ''' </summary>
    Public SearchMaterialTypeList As List(Of Integer)
    Public SearchMaterialList As List(Of Integer)
    Public SearchPartCoefList As List(Of Integer)
    Public SearchReferenceList As List(Of String)
    Public SearchTestFacilityList As List(Of String)
    Public SearchTestConditionsList As List(Of String)

    ''' <summary>
    ''' Builds the connection string from the given file path, then loads Chemical, Material,
    ''' Material Type, Partition Coefficient, Reference, Test Conditions and Test Facility in that
    ''' order. Each step sets the command text, maps the adapter's default source name "Table" to
    ''' the target dataset table, fills, and clears the mapping. Any failure to open or read the
    ''' file propagates out of the constructor, and the flag is never set.
    ''' </summary>
    Public Sub New(ByVal DatabaseFilename As String)

        strDatabaseFilename = DatabaseFilename
        ' Only the data source varies. The provider is fixed to ACE OLE DB 12.0, which must be
        ' registered on the machine for the Fill calls to open the file.
        conPCDB.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strDatabaseFilename

        dsPCDB = New ContamLink.Partition_CoefficientsDataSet

        daPCDB = New OleDbDataAdapter()

        comSelectCommand = New OleDbCommand()
        comSelectCommand.Connection = conPCDB
        ' The command is attached to the adapter once; every later step changes only its text.
        daPCDB.SelectCommand = comSelectCommand

        comSelectCommand.CommandText = "SELECT [Air Diffusion Coefficient (m^2/s)], CASN, [Chemical ID], [Chemical Name], [Molecular Weight], Notes, [Vapor Pressure (Pa)], [VP Temperature ( C)] FROM Chemical"

        ' Fill with no table name writes to a source table called "Table". This mapping redirects
        ' those rows into the dataset's Chemical table and maps each column one to one, so rows
        ' land in the typed columns instead of a new table named "Table". The source names must
        ' match the query's column names exactly.
        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Chemical", New System.Data.Common.DataColumnMapping() { _
                    New System.Data.Common.DataColumnMapping("Chemical ID", "Chemical ID"), _
                    New System.Data.Common.DataColumnMapping("Chemical Name", "Chemical Name"), _
                    New System.Data.Common.DataColumnMapping("Molecular Weight", "Molecular Weight"), _
                    New System.Data.Common.DataColumnMapping("Vapor Pressure (Pa)", "Vapor Pressure (Pa)"), _
                    New System.Data.Common.DataColumnMapping("VP Temperature ( C)", "VP Temperature ( C)"), _
                    New System.Data.Common.DataColumnMapping("Air Diffusion Coefficient (m^2/s)", "Air Diffusion Coefficient (m^2/s)"), _
                    New System.Data.Common.DataColumnMapping("CASN", "CASN"), _
                    New System.Data.Common.DataColumnMapping("Notes", "Notes")})})

        ' Fill opens the connection if it is closed, adds the rows to Chemical, and closes the
        ' connection again.
        daPCDB.Fill(dsPCDB)
        ' Cleared before the next step because the collection accepts only one mapping per source
        ' table name, and every step uses "Table".
        daPCDB.TableMappings.Clear()

        ' Material's [Material Type] column holds a Material Type ID, which PartCoef1Object and
        ' FillSearchLists follow to the Material Type table.
        comSelectCommand.CommandText = "SELECT [Material Bulk Density (kg/m^3)], [Material Description], [Material ID], [Material Name], [Material Type], Notes FROM Material"

        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Material", New System.Data.Common.DataColumnMapping() { _
                    New System.Data.Common.DataColumnMapping("Material ID", "Material ID"), _
                    New System.Data.Common.DataColumnMapping("Material Name", "Material Name"), _
                    New System.Data.Common.DataColumnMapping("Material Type", "Material Type"), _
                    New System.Data.Common.DataColumnMapping("Material Description", "Material Description"), _
                    New System.Data.Common.DataColumnMapping("Material Bulk Density (kg/m^3)", "Material Bulk Density (kg/m^3)"), _
                    New System.Data.Common.DataColumnMapping("Notes", "Notes")})})

        daPCDB.Fill(dsPCDB)
        daPCDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT [Material Type], [Material type ID] FROM [Material Type]"

        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Material Type", New System.Data.Common.DataColumnMapping() { _
                     New System.Data.Common.DataColumnMapping("Material type ID", "Material type ID"), _
                           New System.Data.Common.DataColumnMapping("Material Type", "Material Type")})})

        daPCDB.Fill(dsPCDB)
        daPCDB.TableMappings.Clear()

        ' Partition Coefficient rows store the IDs of their chemical, material and test conditions
        ' in the columns named Chemical Name, Material Name and Test Conditions. The builders hide
        ' these columns for display and use them as lookup keys.
        comSelectCommand.CommandText = "SELECT [Analytical Method], [Chemical Name], [Material Name], Notes, [Number of Experiments], [Partition Coefficient (g air/g material)], [Partition Coefficient ID], [Standard Deviation (g air/g material)], [Standard Error (g air/g material)], [Test Conditions] FROM [Partition Coefficient]"
        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Partition Coefficient", New System.Data.Common.DataColumnMapping() { _
                    New System.Data.Common.DataColumnMapping("Partition Coefficient ID", "Partition Coefficient ID"), _
                    New System.Data.Common.DataColumnMapping("Partition Coefficient (g air/g material)", "Partition Coefficient (g air/g material)"), _
                    New System.Data.Common.DataColumnMapping("Standard Deviation (g air/g material)", "Standard Deviation (g air/g material)"), _
                    New System.Data.Common.DataColumnMapping("Standard Error (g air/g material)", "Standard Error (g air/g material)"), _
                    New System.Data.Common.DataColumnMapping("Number of Experiments", "Number of Experiments"), _
                    New System.Data.Common.DataColumnMapping("Analytical Method", "Analytical Method"), _
                    New System.Data.Common.DataColumnMapping("Notes", "Notes"), _
                    New System.Data.Common.DataColumnMapping("Chemical Name", "Chemical Name"), _
                    New System.Data.Common.DataColumnMapping("Material Name", "Material Name"), _
                    New System.Data.Common.DataColumnMapping("Test Conditions", "Test Conditions")})})

        daPCDB.Fill(dsPCDB)
        daPCDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT Authors, [Complete Citation], [Journal name], [Reference ID], [Reference Title], [Year of Publication] FROM Reference"


        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Reference", New System.Data.Common.DataColumnMapping() { _
                    New System.Data.Common.DataColumnMapping("Reference ID", "Reference ID"), _
                    New System.Data.Common.DataColumnMapping("Reference Title", "Reference Title"), _
                    New System.Data.Common.DataColumnMapping("Authors", "Authors"), _
                    New System.Data.Common.DataColumnMapping("Year of Publication", "Year of Publication"), _
                    New System.Data.Common.DataColumnMapping("Journal name", "Journal name"), _
                    New System.Data.Common.DataColumnMapping("Complete Citation", "Complete Citation")})})

        daPCDB.Fill(dsPCDB)
        daPCDB.TableMappings.Clear()

        ' [Test Facility] here holds a Test Facility ID. It is a string key, as the String
        ' parameter of GetTestFacilityByID shows.
        comSelectCommand.CommandText = "SELECT [Air Change Rates (1/h)], [AirVelocity (m/s)], [Material Pre-conditioning], [Material Preparation], [Mixer Speed (rpm)], [Mixing Time (h)], Notes, [Relative Humidty (%)], [Temperature ( C)], [Test Conditions ID], [Test Facility] FROM [Test Conditions]"


        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Test Conditions", New System.Data.Common.DataColumnMapping() { _
                    New System.Data.Common.DataColumnMapping("Test Conditions ID", "Test Conditions ID"), _
                    New System.Data.Common.DataColumnMapping("Test Facility", "Test Facility"), _
                    New System.Data.Common.DataColumnMapping("Temperature ( C)", "Temperature ( C)"), _
                    New System.Data.Common.DataColumnMapping("Relative Humidty (%)", "Relative Humidty (%)"), _
                    New System.Data.Common.DataColumnMapping("Air Change Rates (1/h)", "Air Change Rates (1/h)"), _
                    New System.Data.Common.DataColumnMapping("AirVelocity (m/s)", "AirVelocity (m/s)"), _
                    New System.Data.Common.DataColumnMapping("Mixing Time (h)", "Mixing Time (h)"), _
                    New System.Data.Common.DataColumnMapping("Mixer Speed (rpm)", "Mixer Speed (rpm)"), _
                    New System.Data.Common.DataColumnMapping("Material Preparation", "Material Preparation"), _
                    New System.Data.Common.DataColumnMapping("Material Pre-conditioning", "Material Pre-conditioning"), _
                           New System.Data.Common.DataColumnMapping("Notes", "Notes")})})

        daPCDB.Fill(dsPCDB)
        daPCDB.TableMappings.Clear()

        ' [Reference] holds the ID of the facility's Reference row, a string key like Reference ID
        ' itself.
        comSelectCommand.CommandText = "SELECT [Facility Mixing Mechanism], Notes, Reference, [Test Facility Description], [Test Facility ID], [Test Facility Location], [Test Facility Material], [Test Facility Type], [Test Facility Volume (m^3)] FROM [Test Facility]"

        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Test Facility", New System.Data.Common.DataColumnMapping() { _
                    New System.Data.Common.DataColumnMapping("Test Facility ID", "Test Facility ID"), _
                    New System.Data.Common.DataColumnMapping("Test Facility Type", "Test Facility Type"), _
                    New System.Data.Common.DataColumnMapping("Test Facility Material", "Test Facility Material"), _
                    New System.Data.Common.DataColumnMapping("Test Facility Location", "Test Facility Location"), _
                    New System.Data.Common.DataColumnMapping("Test Facility Description", "Test Facility Description"), _
                    New System.Data.Common.DataColumnMapping("Facility Mixing Mechanism", "Facility Mixing Mechanism"), _
                    New System.Data.Common.DataColumnMapping("Test Facility Volume (m^3)", "Test Facility Volume (m^3)"), _
                    New System.Data.Common.DataColumnMapping("Notes", "Notes"), _
                    New System.Data.Common.DataColumnMapping("Reference", "Reference")})})

        daPCDB.Fill(dsPCDB)
        daPCDB.TableMappings.Clear()

        ' Reached only when all seven tables have loaded without an exception.
        bolIsInitialized = True

    End Sub

    ''' <summary>
    ''' Returns the display list for one reference: a header pair ("Reference", Nothing), then one
    ''' pair per column of the Reference table, keyed by caption. The Reference ID itself is
    ''' included. strID must match a loaded Reference ID; otherwise FindByReference_ID returns
    ''' Nothing and the row indexer in the loop has no row to read.
    ''' </summary>
    Friend Function ReferenceObject(strID As String) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        If bolIsInitialized = False Then Return Nothing

        Dim objRef As Partition_CoefficientsDataSet.ReferenceRow = dsPCDB.Reference.FindByReference_ID(strID)
        Dim CPropsollection As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        ' Header entries carry Nothing as their value. Field entries always get a string, either
        ' from ToString or an empty string, so the two kinds can be told apart.
        CPropsollection.Add(New KeyValuePair(Of String, String)("Reference", Nothing))

        Dim dcO As DataColumn
        Dim strV As String
        For Each dcO In dsPCDB.Reference.Columns
            ' A database null arrives as DBNull.Value, not Nothing, so this branch does not catch
            ' it. DBNull.ToString returns an empty string, though, so nulls still show as blank.
            If objRef(dcO.ColumnName) Is Nothing Then
                strV = ""
            Else
                strV = objRef(dcO.ColumnName).ToString
            End If
            ' Caption defaults to the column name unless the typed dataset sets one, so the keys
            ' are normally the database column names, such as "Authors".
            CPropsollection.Add(New KeyValuePair(Of String, String)(dcO.Caption, strV))
        Next
        Return CPropsollection

    End Function

    ''' <summary>
    ''' Same shape as ReferenceObject, but for a Test Facility row under the header "Test Facility".
    ''' The Reference column is left out because it only holds the linked reference's ID.
    ''' </summary>
    Friend Function TestFacilityObject(strID As String) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        If bolIsInitialized = False Then Return Nothing

        Dim objTF As Partition_CoefficientsDataSet.Test_FacilityRow = dsPCDB.Test_Facility.FindByTest_Facility_ID(strID)

        Dim TFProps As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        TFProps.Add(New KeyValuePair(Of String, String)("Test Facility", Nothing))

        Dim SkipColumns As New List(Of String)
        SkipColumns.Add("Reference")

        Dim dcO As DataColumn
        Dim strV As String
        For Each dcO In dsPCDB.Test_Facility.Columns
            If SkipColumns.Contains(dcO.ColumnName) = False Then
                If objTF(dcO.ColumnName) Is Nothing Then
                    strV = ""
                Else
                    strV = objTF(dcO.ColumnName).ToString
                End If
                TFProps.Add(New KeyValuePair(Of String, String)(dcO.Caption, strV))
            End If
        Next
        Return TFProps

    End Function

    ''' <summary>
    ''' Same shape for a Test Conditions row under the header "Test Conditions". The Test Facility
    ''' column is left out because it only holds the facility's ID.
    ''' </summary>
    Friend Function TestCondObject(strID As String) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        If bolIsInitialized = False Then Return Nothing

        Dim objTC As Partition_CoefficientsDataSet.Test_ConditionsRow = dsPCDB.Test_Conditions.FindByTest_Conditions_ID(strID)

        Dim TCProps As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        TCProps.Add(New KeyValuePair(Of String, String)("Test Conditions", Nothing))

        Dim SkipColumns As New List(Of String)
        SkipColumns.Add("Test Facility")

        Dim dcO As DataColumn
        Dim strV As String
        For Each dcO In dsPCDB.Test_Conditions.Columns
            If SkipColumns.Contains(dcO.ColumnName) = False Then
                If objTC(dcO.ColumnName) Is Nothing Then
                    strV = ""
                Else
                    strV = objTC(dcO.ColumnName).ToString
                End If
                TCProps.Add(New KeyValuePair(Of String, String)(dcO.Caption, strV))
            End If
        Next

        Return TCProps


    End Function

    ''' <summary>
    ''' Builds the chemical-and-material view of one partition coefficient. From the coefficient row
    ''' it finds the chemical by the ID in Chemical_Name, the material by the ID in Material_Name,
    ''' and the material type by the ID in the material's Material_Type; each key must resolve to a
    ''' loaded row. Output: the "Chemical Properties" header with chemical fields, then "Material
    ''' Properties" with material fields followed by the type fields, then "Partition Coefficient"
    ''' with the measured values.
    ''' </summary>
    Friend Function PartCoef1Object(intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        If bolIsInitialized = False Then Return Nothing

        Dim objPC As Partition_CoefficientsDataSet.Partition_CoefficientRow = dsPCDB.Partition_Coefficient.FindByPartition_Coefficient_ID(intID)
        Dim objC As Partition_CoefficientsDataSet.ChemicalRow = dsPCDB.Chemical.FindByChemical_ID(objPC.Chemical_Name)
        Dim objM As Partition_CoefficientsDataSet.MaterialRow = dsPCDB.Material.FindByMaterial_ID(objPC.Material_Name)
        ' Reached through the material, not the coefficient, because only Material stores the type
        ' ID.
        Dim objMT As Partition_CoefficientsDataSet.Material_TypeRow = dsPCDB.Material_Type.FindByMaterial_type_ID(objM.Material_Type)


        Dim PCProps As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        Dim dcO As DataColumn
        Dim strV As String

        PCProps.Add(New KeyValuePair(Of String, String)("Chemical Properties", Nothing))
        Dim SkipColumns As New List(Of String)
        ' Chemical ID is an internal key, so it is hidden; every other chemical column is listed.
        SkipColumns.Add("Chemical ID")
        For Each dcO In dsPCDB.Chemical.Columns
            If SkipColumns.Contains(dcO.ColumnName) = False Then
                If objC(dcO.ColumnName) Is Nothing Then
                    strV = ""
                Else
                    strV = objC(dcO.ColumnName).ToString
                End If

                PCProps.Add(New KeyValuePair(Of String, String)(dcO.Caption, strV))
            End If
        Next


        Dim dcO2 As DataColumn
        Dim strV2 As String

        PCProps.Add(New KeyValuePair(Of String, String)("Material Properties", Nothing))
        ' The skip list is reused. Clearing it stops the chemical exclusion from carrying over,
        ' and Material's own ID and type key are hidden instead.
        SkipColumns.Clear()
        SkipColumns.Add("Material ID")
        SkipColumns.Add("Material Type")
        For Each dcO2 In dsPCDB.Material.Columns
            If SkipColumns.Contains(dcO2.ColumnName) = False Then
                If objM(dcO2.ColumnName) Is Nothing Then
                    strV2 = ""
                Else
                    strV2 = objM(dcO2.ColumnName).ToString
                End If

                PCProps.Add(New KeyValuePair(Of String, String)(dcO2.Caption, strV2))
            End If
        Next

        Dim dcMT As DataColumn
        Dim strMT As String
        ' No header is added here, so the material type name appears as one more entry in the
        ' Material Properties section.
        SkipColumns.Clear()
        SkipColumns.Add("Material type ID")
        For Each dcMT In dsPCDB.Material_Type.Columns
            If SkipColumns.Contains(dcMT.ColumnName) = False Then
                If objMT(dcMT.ColumnName) Is Nothing Then
                    strMT = ""
                Else
                    strMT = objMT(dcMT.ColumnName).ToString
                End If

                PCProps.Add(New KeyValuePair(Of String, String)(dcMT.Caption, strMT))
            End If
        Next


        Dim dcPC As DataColumn
        Dim strPC As String

        PCProps.Add(New KeyValuePair(Of String, String)("Partition Coefficient", Nothing))
        ' Of the ten columns the constructor loads for this table, six remain: the coefficient
        ' value, standard deviation, standard error, number of experiments, analytical method and
        ' notes. The row's own ID and its three foreign-key columns are hidden.
        SkipColumns.Clear()
        SkipColumns.Add("Partition Coefficient ID")
        SkipColumns.Add("Chemical Name")
        SkipColumns.Add("Material Name")
        SkipColumns.Add("Test Conditions")
        For Each dcPC In dsPCDB.Partition_Coefficient.Columns
            If SkipColumns.Contains(dcPC.ColumnName) = False Then
                If objPC(dcPC.ColumnName) Is Nothing Then
                    strPC = ""
                Else
                    strPC = objPC(dcPC.ColumnName).ToString
                End If

                PCProps.Add(New KeyValuePair(Of String, String)(dcPC.Caption, strPC))
            End If
        Next

        Return PCProps

    End Function

    ''' <summary>
    ''' Builds the chemical-and-test view of one partition coefficient. It follows the chain from
    ''' coefficient to test conditions, from conditions to test facility, and from facility to
    ''' reference. If any link fails, that step gives a Nothing row, which the loops below cannot
    ''' read. Sections appear in this order: Chemical Properties, Partition Coefficient, Reference,
    ''' Test Conditions, Test Facility. So the reference is listed before the conditions and
    ''' facility it was reached through.
    ''' </summary>
    Friend Function PartCoef2Object(intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        If bolIsInitialized = False Then Return Nothing
        Dim objPC As Partition_CoefficientsDataSet.Partition_CoefficientRow = dsPCDB.Partition_Coefficient.FindByPartition_Coefficient_ID(intID)
        Dim objC As Partition_CoefficientsDataSet.ChemicalRow = dsPCDB.Chemical.FindByChemical_ID(objPC.Chemical_Name)

        Dim objTC As Partition_CoefficientsDataSet.Test_ConditionsRow = dsPCDB.Test_Conditions.FindByTest_Conditions_ID(objPC.Test_Conditions)
        Dim objTF As Partition_CoefficientsDataSet.Test_FacilityRow = dsPCDB.Test_Facility.FindByTest_Facility_ID(objTC.Test_Facility)
        Dim objRef As Partition_CoefficientsDataSet.ReferenceRow = dsPCDB.Reference.FindByReference_ID(objTF.Reference)

        Dim PcProps As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        Dim dcO As DataColumn
        Dim strV As String

        PcProps.Add(New KeyValuePair(Of String, String)("Chemical Properties", Nothing))
        Dim SkipColumns As New List(Of String)
        SkipColumns.Add("Chemical ID")
        For Each dcO In dsPCDB.Chemical.Columns
            If SkipColumns.Contains(dcO.ColumnName) = False Then
                If objC(dcO.ColumnName) Is Nothing Then
                    strV = ""
                Else
                    strV = objC(dcO.ColumnName).ToString
                End If

                PcProps.Add(New KeyValuePair(Of String, String)(dcO.Caption, strV))
            End If
        Next

        Dim dcO2 As DataColumn
        Dim strV2 As String

        ' Same exclusions as in PartCoef1Object, so both views show the same coefficient values.
        PcProps.Add(New KeyValuePair(Of String, String)("Partition Coefficient", Nothing))

        SkipColumns.Clear()
        SkipColumns.Add("Partition Coefficient ID")
        SkipColumns.Add("Chemical Name")
        SkipColumns.Add("Material Name")
        SkipColumns.Add("Test Conditions")
        For Each dcO2 In dsPCDB.Partition_Coefficient.Columns
            If SkipColumns.Contains(dcO2.ColumnName) = False Then
                If objPC(dcO2.ColumnName) Is Nothing Then
                    strV2 = ""
                Else
                    strV2 = objPC(dcO2.ColumnName).ToString
                End If

                PcProps.Add(New KeyValuePair(Of String, String)(dcO2.Caption, strV2))
            End If
        Next

        Dim dcO3 As DataColumn
        Dim strV3 As String

        ' Unlike the other sections, nothing is skipped here, so the Reference ID appears as an
        ' entry.
        PcProps.Add(New KeyValuePair(Of String, String)("Reference", Nothing))
        For Each dcO3 In dsPCDB.Reference.Columns
            If objRef(dcO3.ColumnName) Is Nothing Then
                strV3 = ""
            Else
                strV3 = objRef(dcO3.ColumnName).ToString
            End If

            PcProps.Add(New KeyValuePair(Of String, String)(dcO3.Caption, strV3))

        Next

        Dim dcO4 As DataColumn
        Dim strV4 As String

        ' The facility key is hidden because the facility is listed in full in the last section.
        PcProps.Add(New KeyValuePair(Of String, String)("Test Conditions", Nothing))
        SkipColumns.Clear()
        SkipColumns.Add("Test Facility")
        For Each dcO4 In dsPCDB.Test_Conditions.Columns
            If SkipColumns.Contains(dcO4.ColumnName) = False Then
                If objTC(dcO4.ColumnName) Is Nothing Then
                    strV4 = ""
                Else
                    strV4 = objTC(dcO4.ColumnName).ToString
                End If


                PcProps.Add(New KeyValuePair(Of String, String)(dcO4.Caption, strV4))

            End If
        Next

        Dim dcO5 As DataColumn
        Dim strV5 As String

        PcProps.Add(New KeyValuePair(Of String, String)("Test Facility", Nothing))
        SkipColumns.Clear()
        ' Reference is hidden because the full reference already appears above.
        SkipColumns.Add("Reference")
        For Each dcO5 In dsPCDB.Test_Facility.Columns
            If SkipColumns.Contains(dcO5.ColumnName) = False Then
                If objTF(dcO5.ColumnName) Is Nothing Then
                    strV5 = ""
                Else
                    strV5 = objTF(dcO5.ColumnName).ToString
                End If

                PcProps.Add(New KeyValuePair(Of String, String)(dcO5.Caption, strV5))
            End If
        Next

        Return PcProps

    End Function

    ''' <summary>
    ''' Returns only the Material Properties section for a material ID, with the same exclusions as
    ''' in PartCoef1Object. The material type is not looked up, so its name does not appear.
    ''' </summary>
    Friend Function MaterialObject(intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        If bolIsInitialized = False Then Return Nothing

        Dim objM As Partition_CoefficientsDataSet.MaterialRow = dsPCDB.Material.FindByMaterial_ID(intID)

        Dim MProps As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))


        Dim dcO2 As DataColumn
        Dim strV2 As String

        MProps.Add(New KeyValuePair(Of String, String)("Material Properties", Nothing))
        Dim SkipColumns As New List(Of String)
        SkipColumns.Add("Material ID")
        SkipColumns.Add("Material Type")
        For Each dcO2 In dsPCDB.Material.Columns
            If SkipColumns.Contains(dcO2.ColumnName) = False Then
                If objM(dcO2.ColumnName) Is Nothing Then
                    strV2 = ""
                Else
                    strV2 = objM(dcO2.ColumnName).ToString
                End If
                MProps.Add(New KeyValuePair(Of String, String)(dcO2.Caption, strV2))
            End If
        Next

        Return MProps

    End Function

    ''' <summary>
    ''' Takes a partition coefficient ID, not a chemical ID. It returns only the Chemical Properties
    ''' section for the chemical that coefficient refers to.
    ''' </summary>
    Friend Function ContamOnlyObject(intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        If bolIsInitialized = False Then Return Nothing
        Dim objPC As Partition_CoefficientsDataSet.Partition_CoefficientRow = dsPCDB.Partition_Coefficient.FindByPartition_Coefficient_ID(intID)
        Dim objC As Partition_CoefficientsDataSet.ChemicalRow = dsPCDB.Chemical.FindByChemical_ID(objPC.Chemical_Name)

        Dim CPropsollection As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        Dim dcO As DataColumn
        Dim strV As String

        CPropsollection.Add(New KeyValuePair(Of String, String)("Chemical Properties", Nothing))
        Dim SkipColumns As New List(Of String)
        SkipColumns.Add("Chemical ID")
        For Each dcO In dsPCDB.Chemical.Columns
            If SkipColumns.Contains(dcO.ColumnName) = False Then
                If objC(dcO.ColumnName) Is Nothing Then
                    strV = ""
                Else
                    strV = objC(dcO.ColumnName).ToString
                End If
                CPropsollection.Add(New KeyValuePair(Of String, String)(dcO.Caption, strV))
            End If
        Next

        Return CPropsollection

    End Function

    ''' <summary>
    ''' Runs PcSelect plus the caller's clause against the file and returns the matching partition
    ''' coefficient IDs in the order the database returns them. The clause must be a complete tail,
    ''' such as "WHERE [Material].[Material ID] = 3". An empty string returns every coefficient
    ''' whose joins resolve. Only the ID column is mapped into the scratch table.
    ''' </summary>
    Friend Function SearchPCDB(ByVal WhereClause As String) As List(Of Integer)
        If bolIsInitialized = False Then Return Nothing

        Dim PartCoefs As New List(Of Integer)

        comSelectCommand.CommandText = PcSelect & WhereClause
        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Partition Coefficient1", New System.Data.Common.DataColumnMapping() { _
                    New System.Data.Common.DataColumnMapping("Partition Coefficient ID", "Partition Coefficient ID")})})

        ' The mapping and scratch rows are removed even when the query throws. A leftover "Table"
        ' mapping would otherwise collide with the next AddRange, and stale IDs would mix into the
        ' next search.
        Try
            daPCDB.Fill(dsPCDB)

            For Each result As Partition_CoefficientsDataSet.Partition_Coefficient1Row In dsPCDB.Partition_Coefficient1
                PartCoefs.Add(result.Partition_Coefficient_ID)
            Next
        Finally
            daPCDB.TableMappings.Clear()
            ' Fill adds to any rows already present, so emptying the scratch table keeps each
            ' search's list limited to its own hits.
            dsPCDB.Partition_Coefficient1.Clear()
        End Try
        Return PartCoefs

    End Function

    ''' <summary>
    ''' Queries the file for every partition coefficient measured on one material. For each it
    ''' returns a ContamResult built from the chemical's name and the coefficient ID as text. The
    ''' integer ID is appended to the SQL, so 12 ends the query with "WHERE Material.[Material ID] =
    ''' 12". It uses the shared adapter and the scratch table, and clears both before returning.
    ''' </summary>
    Friend Function ContamsinMaterial(intID As Integer) As List(Of ContamResult)

        Dim SimpleSearch As String = "SELECT [Partition Coefficient ID], Chemical.[Chemical Name] FROM (([Partition Coefficient] INNER JOIN Chemical ON [Partition Coefficient].[Chemical Name]=[Chemical].[Chemical ID]) INNER JOIN Material ON [Partition Coefficient].[Material Name]=[Material].[Material ID]) WHERE Material.[Material ID] = "
        If bolIsInitialized = False Then Return Nothing
        Dim lstChems As New List(Of ContamResult)

        comSelectCommand.CommandText = SimpleSearch & CStr(intID)
        ' The mapping sends both selected columns into the scratch table. Chemical_Name there
        ' holds text for the length of this call.
        daPCDB.TableMappings.AddRange( _
            New System.Data.Common.DataTableMapping() { _
                New System.Data.Common.DataTableMapping("Table", "Partition Coefficient1", New System.Data.Common.DataColumnMapping() { _
                    New System.Data.Common.DataColumnMapping("Partition Coefficient ID", "Partition Coefficient ID"), _
                         New System.Data.Common.DataColumnMapping("Chemical Name", "Chemical_Name")})})

        daPCDB.Fill(dsPCDB)

        For Each result As Partition_CoefficientsDataSet.Partition_Coefficient1Row In dsPCDB.Partition_Coefficient1
            ' ContamResult receives the chemical name first and the coefficient ID second,
            ' converted to a string.
            lstChems.Add(New ContamResult(result.Chemical_Name, result.Partition_Coefficient_ID.ToString))
        Next
        daPCDB.TableMappings.Clear()
        dsPCDB.Partition_Coefficient1.Clear()
        Return lstChems

    End Function

    ''' <summary>
    ''' Returns the Material_Name of the material with the given ID from the in-memory table. The ID
    ''' must exist, because the FindByMaterial_ID result is used directly.
    ''' </summary>
    Friend Function GetTestName(intID As Integer) As String
        Dim strTestName = dsPCDB.Material.FindByMaterial_ID(intID).Material_Name
        Return strTestName

    End Function

    Public Enum enuView As Integer
        Material = 0
        Reference = 1

    End Enum

    ''' <summary>
    ''' The Get methods from here on read only the in-memory tables and return typed rows. FindBy
    ''' methods give Nothing for an unknown key, and Select gives an empty array when no row
    ''' matches.
    ''' </summary>
    Public Function GetMaterialByID(ID As Integer) As Partition_CoefficientsDataSet.MaterialRow
        Dim objM As Partition_CoefficientsDataSet.MaterialRow = dsPCDB.Material.FindByMaterial_ID(ID)
        Return objM
    End Function

    Public Function GetMaterialsForMaterialType(ID As Integer) As Partition_CoefficientsDataSet.MaterialRow()
        ' The integer goes unquoted into the filter, so 4 gives "[Material Type] = 4", matching
        ' the numeric type key stored in Material.
        Dim objMs As Partition_CoefficientsDataSet.MaterialRow() = dsPCDB.Material.Select("[Material Type] = " & ID)
        Return objMs
    End Function

    Public Function GetPartCoefByID(ID As Integer) As Partition_CoefficientsDataSet.Partition_CoefficientRow
        Dim objPC As Partition_CoefficientsDataSet.Partition_CoefficientRow = dsPCDB.Partition_Coefficient.FindByPartition_Coefficient_ID(ID)
        Return objPC
    End Function

    Public Function GetPartCoefsForMaterial(ID As Integer) As Partition_CoefficientsDataSet.Partition_CoefficientRow()
        ' [Material Name] holds the material's ID, so this filters coefficients by material ID,
        ' not by name.
        Dim objPC As Partition_CoefficientsDataSet.Partition_CoefficientRow() = dsPCDB.Partition_Coefficient.Select("[Material Name] = " & ID)
        Return objPC
    End Function

    Public Function GetChemicalByID(ID As Integer) As Partition_CoefficientsDataSet.ChemicalRow
        Dim objC As Partition_CoefficientsDataSet.ChemicalRow = dsPCDB.Chemical.FindByChemical_ID(ID)
        Return objC
    End Function

    Public Function GetTestFacilityByID(ID As String) As Partition_CoefficientsDataSet.Test_FacilityRow
        Dim objTF As Partition_CoefficientsDataSet.Test_FacilityRow = dsPCDB.Test_Facility.FindByTest_Facility_ID(ID)
        Return objTF
    End Function

    Public Function GetTestFacilitiesForReference(ID As String) As Partition_CoefficientsDataSet.Test_FacilityRow()
        ' String keys are quoted and any apostrophe is doubled so the filter expression parses;
        ' for example, A'B becomes Reference = 'A''B'.
        Dim objTFs As Partition_CoefficientsDataSet.Test_FacilityRow() = dsPCDB.Test_Facility.Select("Reference = '" & Replace(ID, "'", "''") & "'")
        Return objTFs
    End Function

    Public Function GetTestCondByID(ID As String) As Partition_CoefficientsDataSet.Test_ConditionsRow
        Dim objTC As Partition_CoefficientsDataSet.Test_ConditionsRow = dsPCDB.Test_Conditions.FindByTest_Conditions_ID(ID)
        Return objTC
    End Function

    Public Function GetTestCondsForTestFacility(ID As String) As Partition_CoefficientsDataSet.Test_ConditionsRow()
        ' Returns the Test Conditions rows whose facility key equals ID, quoted in the same way.
        Dim objTCs As Partition_CoefficientsDataSet.Test_ConditionsRow() = dsPCDB.Test_Conditions.Select("[Test Facility] = '" & Replace(ID, "'", "''") & "'")
        Return objTCs
    End Function

    Public Function GetPartCoefsForTestConds(ID As String) As Partition_CoefficientsDataSet.Partition_CoefficientRow()
        ' [Test Conditions] holds the test-conditions ID in each coefficient row, so the match is
        ' on that ID.
        Dim objPCs As Partition_CoefficientsDataSet.Partition_CoefficientRow() = dsPCDB.Partition_Coefficient.Select("[Test Conditions] = '" & Replace(ID, "'", "''") & "'")
        Return objPCs
    End Function

    Public Function GetAllMaterialTypes() As Partition_CoefficientsDataSet.Material_TypeRow()
        ' Select with no filter returns every row of the table as an array.
        Dim objAllMTs As Partition_CoefficientsDataSet.Material_TypeRow() = dsPCDB.Material_Type.Select()
        Return objAllMTs
    End Function

    Public Function GetAllReferences() As Partition_CoefficientsDataSet.ReferenceRow()
        Dim objAllRefs As Partition_CoefficientsDataSet.ReferenceRow() = dsPCDB.Reference.Select()
        Return objAllRefs
    End Function

    Public Function GetMaterialTypeByID(ByVal ID As Integer) As Partition_CoefficientsDataSet.Material_TypeRow
        Dim objMT As Partition_CoefficientsDataSet.Material_TypeRow = dsPCDB.Material_Type.FindByMaterial_type_ID(ID)
        Return objMT
    End Function

    ''' <summary>
    ''' For each partition coefficient ID, walks to its material, material type, test conditions,
    ''' test facility and reference, and records each related ID once, in first-seen order. For
    ''' example, IDs 5 and 9 both measured on material 3 under different conditions give
    ''' SearchMaterialList = {3} and two entries in SearchTestConditionsList. Every ID must resolve
    ''' along the whole chain, because each FindBy result is used without a check.
    ''' </summary>
    Public Sub FillSearchLists(ByVal IDs As List(Of Integer))

        If bolIsInitialized = False Then Return
        ' The field now refers to the caller's own list object, so later changes the caller makes
        ' to it show through here.
        SearchPartCoefList = IDs
        ' Fresh lists on each call, so entries from an earlier search never carry over.
        SearchMaterialTypeList = New List(Of Integer)
        SearchMaterialList = New List(Of Integer)
        SearchReferenceList = New List(Of String)
        SearchTestFacilityList = New List(Of String)
        SearchTestConditionsList = New List(Of String)

        Dim objM As Partition_CoefficientsDataSet.MaterialRow
        Dim objMT As Partition_CoefficientsDataSet.Material_TypeRow
        Dim objPC As Partition_CoefficientsDataSet.Partition_CoefficientRow
        Dim objRef As Partition_CoefficientsDataSet.ReferenceRow
        Dim objTC As Partition_CoefficientsDataSet.Test_ConditionsRow
        Dim objTF As Partition_CoefficientsDataSet.Test_FacilityRow

        For Each intID As Integer In IDs
            objPC = dsPCDB.Partition_Coefficient.FindByPartition_Coefficient_ID(intID)
            objM = dsPCDB.Material.FindByMaterial_ID(objPC.Material_Name)
            ' Contains is a linear scan, so cost grows with the number of IDs times the distinct
            ' entries; repeats are dropped here.
            If SearchMaterialList.Contains(objM.Material_ID) = False Then SearchMaterialList.Add(objM.Material_ID)
            ' The type comes from the material row, since the coefficient row stores no type ID.
            objMT = dsPCDB.Material_Type.FindByMaterial_type_ID(objM.Material_Type)
            If SearchMaterialTypeList.Contains(objMT.Material_type_ID) = False Then SearchMaterialTypeList.Add(objMT.Material_type_ID)
            ' The second chain starts again from the coefficient and goes to conditions, then
            ' facility, then reference.
            objTC = dsPCDB.Test_Conditions.FindByTest_Conditions_ID(objPC.Test_Conditions)
            If SearchTestConditionsList.Contains(objTC.Test_Conditions_ID) = False Then SearchTestConditionsList.Add(objTC.Test_Conditions_ID)
            objTF = dsPCDB.Test_Facility.FindByTest_Facility_ID(objTC.Test_Facility)
            If SearchTestFacilityList.Contains(objTF.Test_Facility_ID) = False Then SearchTestFacilityList.Add(objTF.Test_Facility_ID)
            objRef = dsPCDB.Reference.FindByReference_ID(objTF.Reference)
            If SearchReferenceList.Contains(objRef.Reference_ID) = False Then SearchReferenceList.Add(objRef.Reference_ID)
        Next


    End Sub

End Class
