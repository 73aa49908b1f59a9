Imports System.Data.OleDb
Imports System.Collections.ObjectModel

'This class has the responsibility to retrieve any information from the MIBENIXInterior Data Tables
Public Class MibenixDB
#Region "Member Variables"
    ''' <summary>
    ''' Every query in this class is run through this one connection, which the adapter opens and
    ''' closes on its own around each Fill.
    ''' </summary>
    Private WithEvents conMibenixDB As New OleDbConnection
    ''' <summary>
    ''' The joins are all inner joins, so a Contam_ID comes back only when its contaminant links
    ''' through Property, ETest, Equation, Testcond, Material, MSubcat, MCategory, MFSubdiv and
    ''' MFDivision. The string ends in a space so SearchMibenixDB can append a clause starting with
    ''' WHERE that filters on any column of these joined tables. The CAS join uses LIKE, which acts
    ''' as equality unless Property.CAS holds wildcard characters.
    ''' </summary>
    Private MibenixSelect As String = "SELECT     Contam_ID " & _
"FROM         ((((((((Contaminant INNER JOIN Property ON Contaminant.CAS LIKE Property.CAS) " & _
"INNER JOIN ETest ON Contaminant.ETest_ID = ETest.ETest_ID) INNER JOIN " & _
"Equation ON Contaminant.Model_ID = Equation.Equation_ID) INNER JOIN " & _
"Testcond ON ETest.TestCond_ID = Testcond.TestCond_ID) INNER JOIN " & _
" Material ON ETest.MaterialType_ID = Material.MaterialType_ID) INNER JOIN " & _
"MSubcat ON Material.MSubcat_ID = MSubcat.MSubcat_ID) INNER JOIN " & _
"MCategory ON MSubcat.MCat_ID = MCategory.MCat_ID) INNER JOIN " & _
"MFSubdiv ON Material.MFSubdiv_ID = MFSubdiv.MFSubdiv_ID) INNER JOIN " & _
"MFDivision ON MFSubdiv.MFDiv_ID = MFDivision.MFDiv_ID "
    ''' <summary>
    ''' Set to True only as the last step of the constructor, after every table has been filled. The
    ''' Friend lookup methods return Nothing while it is still False.
    ''' </summary>
    Private bolIsInitialized As Boolean = False
#End Region

#Region "MIBENIX DB Properties"

    ''' <summary>
    ''' Path of the Access database file, kept as it was passed to the constructor and placed at the
    ''' end of the connection string.
    ''' </summary>
    Private strDatabaseFilename As String
    ''' <summary>
    ''' In-memory copy of the database. The constructor loads every lookup table into it once, and
    ''' all later lookups read from it rather than from the file. Contaminant1 is the only table
    ''' refilled after construction, and it is used as scratch space for query results.
    ''' </summary>
    Private WithEvents MIBENIX_Material_Emission_DatabaseDataSetDB As New MIBENIX_Material_Emission_DatabaseDataSet
    ''' <summary>
    ''' One adapter is shared by every query. Its TableMappings are rewritten before each Fill and
    ''' cleared after it, so two queries must not run on it at the same time.
    ''' </summary>
    Private WithEvents daMibenixDB As New OleDbDataAdapter
    ''' <summary>
    ''' Shared select command: each query overwrites CommandText before the adapter's Fill runs it.
    ''' </summary>
    Private WithEvents comSelectCommand As New OleDbCommand
#End Region

#Region "Constructor"
    ''' <summary>
    ''' Loads nine tables from the given database file into the dataset, one query at a time, in the
    ''' same cycle each time: set CommandText, map source "Table" to the target table, Fill, clear
    ''' the mappings. If any Fill other than the first Property query throws, the exception leaves
    ''' the constructor.
    ''' </summary>
    Public Sub New(ByVal DatabaseFilename As String)
        strDatabaseFilename = DatabaseFilename
        ' ACE OLEDB 12.0 connection string: the User ID and database password come first, and the
        ' file name passed to the constructor is appended last as the Data Source.
        conMibenixDB.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" & _
            "User ID=Admin;Jet OLEDB:Database Password=" & "YOUR_DB_PASSWORD;Data Source=" & _
            strDatabaseFilename
        ' fill the select statement
        comSelectCommand.Connection = conMibenixDB
        ' The adapter runs whatever text comComSelectCommand holds at the moment Fill is called,
        ' so changing CommandText is enough to switch queries.
        daMibenixDB.SelectCommand = comSelectCommand
     
        'Contaminant
        comSelectCommand.CommandText = "SELECT CAS, Coeff_1, Coeff_10, Coeff_2, Coeff_3, " & _
                                                    "Coeff_4, Coeff_5, Coeff_6, Coeff_7, Coeff_8, " & _
                                                    "Coeff_9, Contam_ID, ContamDescription, " & _
                                                    "ETest_ID, [Headspace conc], [Max emission factor], " & _
                                                    "Model_ID, [Nominal emission factor], Property_ID, " & _
                                                    "[RH factor], [T factor], [Time scale 1], " & _
                                                    "[Time scale 2] FROM Contaminant"

        ' Fill names the first result set "Table", so this mapping sends the rows into the
        ' dataset's Contaminant table. Column mappings give each source column its target column;
        ' every name here is mapped to itself.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "Contaminant", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("Contam_ID", "Contam_ID"), _
                    New System.Data.Common.DataColumnMapping("ETest_ID", "ETest_ID"), _
                    New System.Data.Common.DataColumnMapping("Model_ID", "Model_ID"), _
                    New System.Data.Common.DataColumnMapping("Property_ID", "Property_ID"), _
                    New System.Data.Common.DataColumnMapping("Headspace conc", "Headspace conc"), _
                    New System.Data.Common.DataColumnMapping("Max emission factor", "Max emission factor"), _
                    New System.Data.Common.DataColumnMapping("Nominal emission factor", "Nominal emission factor"), _
                    New System.Data.Common.DataColumnMapping("T factor", "T factor"), _
                    New System.Data.Common.DataColumnMapping("RH factor", "RH factor"), _
                    New System.Data.Common.DataColumnMapping("Time scale 1", "Time scale 1"), _
                    New System.Data.Common.DataColumnMapping("Time scale 2", "Time scale 2"), _
                    New System.Data.Common.DataColumnMapping("Coeff_1", "Coeff_1"), _
                    New System.Data.Common.DataColumnMapping("Coeff_2", "Coeff_2"), _
                    New System.Data.Common.DataColumnMapping("Coeff_3", "Coeff_3"), _
                    New System.Data.Common.DataColumnMapping("Coeff_4", "Coeff_4"), _
                    New System.Data.Common.DataColumnMapping("Coeff_5", "Coeff_5"), _
                    New System.Data.Common.DataColumnMapping("Coeff_6", "Coeff_6"), _
                    New System.Data.Common.DataColumnMapping("Coeff_7", "Coeff_7"), _
                    New System.Data.Common.DataColumnMapping("Coeff_8", "Coeff_8"), _
                    New System.Data.Common.DataColumnMapping("Coeff_9", "Coeff_9"), _
                    New System.Data.Common.DataColumnMapping("Coeff_10", "Coeff_10"), _
                    New System.Data.Common.DataColumnMapping("ContamDescription", "ContamDescription")})})

        'fill contaminants
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

        'clear the table mappings
        daMibenixDB.TableMappings.Clear()

        ' Equation rows hold the model formula, its number of coefficients and the columns A1 to
        ' A10. ContamObject and ModelObject later reach a row here through Contaminant.Model_ID.
        comSelectCommand.CommandText = "SELECT A1, A10, A2, A3, A4, A5, A6, A7, A8, " & _
                                                            "A9, Description, Equation, Equation_ID, NoOfCoef " & _
                                                            "FROM Equation"

        ' Only one mapping for source "Table" is registered at a time, which is why the previous
        ' mapping was cleared before this one is added.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "Equation", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("Equation_ID", "Equation_ID"), _
                    New System.Data.Common.DataColumnMapping("Description", "Description"), _
                    New System.Data.Common.DataColumnMapping("Equation", "Equation"), _
                    New System.Data.Common.DataColumnMapping("NoOfCoef", "NoOfCoef"), _
                     New System.Data.Common.DataColumnMapping("A1", "A1"), _
                     New System.Data.Common.DataColumnMapping("A2", "A2"), _
                     New System.Data.Common.DataColumnMapping("A3", "A3"), _
                     New System.Data.Common.DataColumnMapping("A4", "A4"), _
                     New System.Data.Common.DataColumnMapping("A5", "A5"), _
                     New System.Data.Common.DataColumnMapping("A6", "A6"), _
                     New System.Data.Common.DataColumnMapping("A7", "A7"), _
                     New System.Data.Common.DataColumnMapping("A8", "A8"), _
                     New System.Data.Common.DataColumnMapping("A9", "A9"), _
                     New System.Data.Common.DataColumnMapping("A10", "A10")})})

        'fill equations
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

        'clear the table mappings
        daMibenixDB.TableMappings.Clear()

        ' Date is bracketed because it is a reserved word in Access SQL, and the names containing
        ' spaces are bracketed for the same reason.
        comSelectCommand.CommandText = "SELECT [Date], ETest_ID, ETestNotes, " & _
                                                    "[Initial mass], Lab_ID, " & _
                                                    "MaterialType_ID, [Sample loading], " & _
                                                    "[Sample name], [Sample size], [Sample substrate], " & _
                                                    "[Sample type], [Surface area], TestCond_ID, TestDode, " & _
                                                    "Thickness FROM ETest"

        ' ETest rows link a contaminant to its material (MaterialType_ID) and its test conditions
        ' (TestCond_ID). TestObject and FillSearchLists follow both links.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "ETest", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("ETest_ID", "ETest_ID"), _
                    New System.Data.Common.DataColumnMapping("MaterialType_ID", "MaterialType_ID"), _
                    New System.Data.Common.DataColumnMapping("TestCond_ID", "TestCond_ID"), _
                    New System.Data.Common.DataColumnMapping("Lab_ID", "Lab_ID"), _
                    New System.Data.Common.DataColumnMapping("TestDode", "TestDode"), _
                    New System.Data.Common.DataColumnMapping("Date", "Date"), _
                    New System.Data.Common.DataColumnMapping("Sample name", "Sample name"), _
                    New System.Data.Common.DataColumnMapping("Sample size", "Sample size"), _
                    New System.Data.Common.DataColumnMapping("Surface area", "Surface area"), _
                     New System.Data.Common.DataColumnMapping("Thickness", "Thickness"), _
                     New System.Data.Common.DataColumnMapping("Initial mass", "Initial mass"), _
                     New System.Data.Common.DataColumnMapping("Sample loading", "Sample loading"), _
                     New System.Data.Common.DataColumnMapping("Sample substrate", "Sample substrate"), _
                     New System.Data.Common.DataColumnMapping("ETestNotes", "ETestNotes"), _
                     New System.Data.Common.DataColumnMapping("Sample type", "Sample type")})})

        'fill tests
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

        'clear the table mappings
        daMibenixDB.TableMappings.Clear()

        ' Material rows carry the IDs of both hierarchies: MSubcat_ID for the category view and
        ' MFSubdiv_ID for the division view.
        comSelectCommand.CommandText = "SELECT MaterialType_ID, MaterialTypeName, MatNotes, " & _
                                                    "MCat_ID, MFDiv_ID, MFSubdiv_ID, MSubcat_ID, " & _
                                                    "wetordry_id FROM Material"

        ' Some columns mapped here are not selected by the query above. A mapping takes effect
        ' only for columns the result set actually returns, so those entries have no effect.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "Material", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("MaterialType_ID", "MaterialType_ID"), _
                    New System.Data.Common.DataColumnMapping("MaterialTypeName", "MaterialTypeName"), _
                    New System.Data.Common.DataColumnMapping("Org_ID", "Org_ID"), _
                    New System.Data.Common.DataColumnMapping("MFDiv_ID", "MFDiv_ID"), _
                    New System.Data.Common.DataColumnMapping("MFSubdiv_ID", "MFSubdiv_ID"), _
                    New System.Data.Common.DataColumnMapping("MCat_ID", "MCat_ID"), _
                     New System.Data.Common.DataColumnMapping("MSubcat_ID", "MSubcat_ID"), _
                     New System.Data.Common.DataColumnMapping("wetordry_id", "wetordry_id"), _
                     New System.Data.Common.DataColumnMapping("Color", "Color"), _
                     New System.Data.Common.DataColumnMapping("Picture", "Picture"), _
                      New System.Data.Common.DataColumnMapping("UF_ID", "UF_ID"), _
                         New System.Data.Common.DataColumnMapping("ETest_ID", "ETest_ID"), _
                          New System.Data.Common.DataColumnMapping("MatNotes", "MatNotes")})})

        'fill materials
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

        ' Clearing here stops the Material mapping from catching the MCategory result set.
        daMibenixDB.TableMappings.Clear()

        ' MCategory is the top level of the category hierarchy and is reached from
        ' MSubcat.MCat_ID.
        comSelectCommand.CommandText = "SELECT MCat_ID, MCatName FROM MCategory"

        ' Maps the category result set into MCategory. GetAllCategories and GetCategoryByID read
        ' from that table.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "MCategory", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("MCat_ID", "MCat_ID"), _
                    New System.Data.Common.DataColumnMapping("MCatName", "MCatName")})})

        'fill categories
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

        ' Clear the Category mapping before registering the Division mapping under the same source
        ' name.
        daMibenixDB.TableMappings.Clear()

        ' MFDivision is the top level of the division hierarchy and is reached from
        ' MFSubdiv.MFDiv_ID.
        comSelectCommand.CommandText = "SELECT DivIDPlusName, DivName, MFDiv_ID FROM MFDivision"

        ' Maps the division result set into MFDivision. GetAllDivisions and GetDivisionByID read
        ' from that table.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "MFDivision", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("MFDiv_ID", "MFDiv_ID"), _
                    New System.Data.Common.DataColumnMapping("DivName", "DivName"), _
                    New System.Data.Common.DataColumnMapping("DivIDPlusName", "DivIDPlusName")})})

        'fill divisions
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

        ' Clear the Division mapping before the subdivision query.
        daMibenixDB.TableMappings.Clear()

        ' MFSubdiv links a material (through Material.MFSubdiv_ID) up to its division (MFDiv_ID).
        comSelectCommand.CommandText = "SELECT IDPlusName, MFDiv_ID, MFSubdiv_ID, SubdivName FROM MFSubdiv"

        ' Maps subdivisions into MFSubdiv, which FillSearchLists and GetSubDivsForDivision read.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "MFSubdiv", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("MFSubdiv_ID", "MFSubdiv_ID"), _
                    New System.Data.Common.DataColumnMapping("SubdivName", "SubdivName"), _
                    New System.Data.Common.DataColumnMapping("MFDiv_ID", "MFDiv_ID"), _
                    New System.Data.Common.DataColumnMapping("IDPlusName", "IDPlusName")})})

        'fill subdivisions
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)
        ' Clear the subdivision mapping before the subcategory query.
        daMibenixDB.TableMappings.Clear()

        ' MSubcat links a material (through Material.MSubcat_ID) up to its category (MCat_ID).
        comSelectCommand.CommandText = "SELECT MCat_ID, MSubcat_ID, MSubcatName FROM MSubcat"

        ' Maps subcategories into MSubcat, which FillSearchLists, GetSubCatByID and
        ' GetSubCatsForCategory read.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "MSubcat", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("MSubcat_ID", "MSubcat_ID"), _
                    New System.Data.Common.DataColumnMapping("MSubcatName", "MSubcatName"), _
                    New System.Data.Common.DataColumnMapping("MCat_ID", "MCat_ID")})})

        'fill subcategories
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

        'clear the table mappings
        daMibenixDB.TableMappings.Clear()

        ' The Property table is loaded in two steps. The first query also asks for
        ' MolecularWeight; if it throws for any reason, the Catch runs the same load without that
        ' column, so the constructor can still finish.
        Try
            ' Property rows are keyed by CAS in the dataset: the lookups below use FindByCAS with
            ' the contaminant's CAS text.
            comSelectCommand.CommandText = "SELECT CAS, ContamName, Property_ID, MolecularWeight FROM Property"

            ' Mapping for the full Property query. MolecularWeight is added at the end as a
            ' separate column, next to the spaced "Molecular weight" name.
            daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                {New System.Data.Common.DataTableMapping("Table", "Property", New System.Data.Common.DataColumnMapping() _
                 {New System.Data.Common.DataColumnMapping("Property_ID", "Property_ID"), _
                  New System.Data.Common.DataColumnMapping("ContamName", "ContamName"), _
                  New System.Data.Common.DataColumnMapping("ContamType", "ContamType"), _
                  New System.Data.Common.DataColumnMapping("ContamSubtype", "ContamSubtype"), _
                  New System.Data.Common.DataColumnMapping("Molecular weight", "Molecular weight"), _
                   New System.Data.Common.DataColumnMapping("Boiling point", "Boiling point"), _
                   New System.Data.Common.DataColumnMapping("Diffusion coeff in air", "Diffusion coeff in air"), _
                   New System.Data.Common.DataColumnMapping("Odor thres conc", "Odor thres conc"), _
                  New System.Data.Common.DataColumnMapping("Mucous irr thres conc", "Mucous irr thres conc"), _
                  New System.Data.Common.DataColumnMapping("P_DataS type", "P_DataS type"), _
                  New System.Data.Common.DataColumnMapping("P_DataS_ID", "P_DataS_ID"), _
                  New System.Data.Common.DataColumnMapping("H_DataS type", "H_DataS type"), _
                  New System.Data.Common.DataColumnMapping("H_DataS_ID", "H_DataS_ID"), _
                  New System.Data.Common.DataColumnMapping("Guideline for indoor air", "Guideline for indoor air"), _
                  New System.Data.Common.DataColumnMapping("Carcinogent", "Carcinogent"), _
                  New System.Data.Common.DataColumnMapping("PropNotes", "PropNotes"), _
                    New System.Data.Common.DataColumnMapping("MolecularWeight", "MolecularWeight")})})

            'fill contaminant properties
            daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)
            'clear the table mappings
            daMibenixDB.TableMappings.Clear()
        Catch
            ' The failed attempt may have left its mapping registered, so it is cleared before the
            ' fallback mapping is added under the same source name.
            daMibenixDB.TableMappings.Clear()

            ' Fallback query without MolecularWeight. Rows loaded this way have no value in that
            ' column.
            comSelectCommand.CommandText = "SELECT CAS, ContamName, Property_ID FROM Property"

            ' Same mapping as the first attempt minus MolecularWeight. Mapped names that the query
            ' does not return are simply not used.
            daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                {New System.Data.Common.DataTableMapping("Table", "Property", New System.Data.Common.DataColumnMapping() _
                 {New System.Data.Common.DataColumnMapping("Property_ID", "Property_ID"), _
                  New System.Data.Common.DataColumnMapping("ContamName", "ContamName"), _
                  New System.Data.Common.DataColumnMapping("ContamType", "ContamType"), _
                  New System.Data.Common.DataColumnMapping("ContamSubtype", "ContamSubtype"), _
                  New System.Data.Common.DataColumnMapping("Molecular weight", "Molecular weight"), _
                   New System.Data.Common.DataColumnMapping("Boiling point", "Boiling point"), _
                   New System.Data.Common.DataColumnMapping("Diffusion coeff in air", "Diffusion coeff in air"), _
                   New System.Data.Common.DataColumnMapping("Odor thres conc", "Odor thres conc"), _
                  New System.Data.Common.DataColumnMapping("Mucous irr thres conc", "Mucous irr thres conc"), _
                  New System.Data.Common.DataColumnMapping("P_DataS type", "P_DataS type"), _
                  New System.Data.Common.DataColumnMapping("P_DataS_ID", "P_DataS_ID"), _
                  New System.Data.Common.DataColumnMapping("H_DataS type", "H_DataS type"), _
                  New System.Data.Common.DataColumnMapping("H_DataS_ID", "H_DataS_ID"), _
                  New System.Data.Common.DataColumnMapping("Guideline for indoor air", "Guideline for indoor air"), _
                  New System.Data.Common.DataColumnMapping("Carcinogent", "Carcinogent"), _
                  New System.Data.Common.DataColumnMapping("PropNotes", "PropNotes")})})

            'fill contaminant properties
            daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)
            'clear the table mappings
            daMibenixDB.TableMappings.Clear()
        End Try

       
        ' Testcond holds the chamber settings of each test and is reached from ETest.TestCond_ID.
        ' The bracketed names contain spaces.
        comSelectCommand.CommandText = "SELECT [Air change rate], [Chamber dimention], " & _
                                        "[Chamber volume], Humidity, TCondNotes, " & _
                                        "Temperature, TestCond_ID, Turbulence, Velocity FROM Testcond"

        ' Maps the test-condition result set into Testcond, which TestObject reads after it finds
        ' the test row.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                    {New System.Data.Common.DataTableMapping("Table", "Testcond", New System.Data.Common.DataColumnMapping() _
                    {New System.Data.Common.DataColumnMapping("TestCond_ID", "TestCond_ID"), _
                    New System.Data.Common.DataColumnMapping("Temperature", "Temperature"), _
                    New System.Data.Common.DataColumnMapping("Humidity", "Humidity"), _
                    New System.Data.Common.DataColumnMapping("Velocity", "Velocity"), _
                      New System.Data.Common.DataColumnMapping("Turbulence", "Turbulence"), _
                      New System.Data.Common.DataColumnMapping("Air change rate", "Air change rate"), _
                        New System.Data.Common.DataColumnMapping("Chamber type", "Chamber type"), _
                           New System.Data.Common.DataColumnMapping("Chamber volume", "Chamber volume"), _
                            New System.Data.Common.DataColumnMapping("Chamber dimention", "Chamber dimention"), _
                              New System.Data.Common.DataColumnMapping("TCondNotes", "TCondNotes")})})

        ' Last table load; its mapping is cleared right after so the adapter starts clean for
        ' SearchMibenixDB and ContamsInTest.
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)
        'clear the table mappings
        daMibenixDB.TableMappings.Clear()

        ' Only now do the Friend lookup methods stop returning Nothing.
        bolIsInitialized = True

    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' Builds a display list for one material: a header pair whose value is Nothing, then one
    ''' caption/value pair for each Material column that is not an ID. The output follows the order
    ''' of the table's columns. intID has to match an existing MaterialType_ID, because the row is
    ''' used without a check.
    ''' </summary>
    Friend Function MaterialObject(ByVal intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))

        ' Guard shared by the Friend lookups: before loading has finished, the caller gets Nothing
        ' instead of a list.
        If Not bolIsInitialized Then
            Return Nothing
        End If

        Dim MaterialRow As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow
        ' FindBy searches the primary key of the loaded table and returns Nothing when no row has
        ' that key.
        MaterialRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Material.FindByMaterialType_ID(intID)

         Dim varReturn As New ObservableCollection(Of KeyValuePair(Of String, String))

         ' A pair with a Nothing value marks the start of a section; the later pairs hold real
         ' column values.
         varReturn.Add(New KeyValuePair(Of String, String)("Material", Nothing))

         ' ID columns are left out so the list shows only readable fields. The names are compared
         ' with ColumnName exactly, so case matters.
         Dim strExclude As New List(Of String)
         strExclude.Add("MaterialType_ID")
         strExclude.Add("MFDiv_ID")
         strExclude.Add("MFSubdiv_ID")
         strExclude.Add("MCat_ID")
         strExclude.Add("MSubcat_ID")
         strExclude.Add("wetordry_id")

        Dim strValue As String

        ' Walks the table's columns rather than a fixed list, so a column added to the Material
        ' table shows up here without any code change.
        For Each dcColumn As System.Data.DataColumn In MIBENIX_Material_Emission_DatabaseDataSetDB.Material.Columns
            If Not strExclude.Contains(dcColumn.ColumnName) Then
                ' A database null is stored as DBNull, not Nothing. Its ToString in the Else
                ' branch gives an empty string, so both routes produce "" for missing data.
                If MaterialRow(dcColumn.ColumnName) Is Nothing Then
                    strValue = ""
                Else
                    strValue = MaterialRow(dcColumn.ColumnName).ToString
                End If
                ' The key is the column Caption rather than ColumnName, so the display label is
                ' taken from the dataset's column definitions.
                varReturn.Add(New KeyValuePair(Of String, String)(dcColumn.Caption, strValue))
            End If
        Next dcColumn

        ' Result for a material with three non-ID columns: ("Material", Nothing) followed by three
        ' pairs, four entries in all.
        Return varReturn

    End Function

    ''' <summary>
    ''' Builds a two-section display list for one test: its ETest fields, then the fields of the
    ''' Testcond row it points to. Both the test ID and the test's TestCond_ID have to resolve to
    ''' rows.
    ''' </summary>
    Friend Function TestObject(ByVal intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))

        If Not bolIsInitialized Then
            Return Nothing
        End If

        Dim ETestRow As MIBENIX_Material_Emission_DatabaseDataSet.ETestRow
        ' Look up the test by its primary key; the TestCond_ID of this row is used on the next
        ' lookup.
        ETestRow = MIBENIX_Material_Emission_DatabaseDataSetDB.ETest.FindByETest_ID(intID)

        Dim TestCondRow As MIBENIX_Material_Emission_DatabaseDataSet.TestcondRow
        ' Follows the test's TestCond_ID to its conditions row so that both can be listed in one
        ' result.
        TestCondRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Testcond.FindByTestCond_ID(ETestRow.TestCond_ID)

        Dim varReturn As New ObservableCollection(Of KeyValuePair(Of String, String))
        ' Header pair for the first section; its Nothing value marks it as a heading.
        varReturn.Add(New KeyValuePair(Of String, String)("Test", Nothing))

        ' The key columns and Lab_ID are left out of the test section.
        Dim strExclude As New List(Of String)
        strExclude.Add("ETest_ID")
        strExclude.Add("MaterialType_ID")
        strExclude.Add("TestCond_ID")
        strExclude.Add("Lab_ID")

        Dim strValue As String
        ' One caption/value pair for each ETest column that is not excluded, in the table's column
        ' order; a database null becomes "".
        For Each dcColumn As System.Data.DataColumn In MIBENIX_Material_Emission_DatabaseDataSetDB.ETest.Columns
            If Not strExclude.Contains(dcColumn.ColumnName) Then
                If ETestRow(dcColumn.ColumnName) Is Nothing Then
                    strValue = ""
                Else
                    strValue = ETestRow(dcColumn.ColumnName).ToString
                End If
                varReturn.Add(New KeyValuePair(Of String, String)(dcColumn.Caption, strValue))
            End If
        Next dcColumn

        ' Second header pair; the conditions follow it in the same list.
        varReturn.Add(New KeyValuePair(Of String, String)("Test Conditions", Nothing))

        ' The exclusion list is reused: only TestCond_ID is hidden in the conditions section.
        strExclude.Clear()
        strExclude.Add("TestCond_ID")

        ' Same caption/value pass as above, over the Testcond row.
        For Each dcColumn As System.Data.DataColumn In MIBENIX_Material_Emission_DatabaseDataSetDB.Testcond.Columns
            If Not strExclude.Contains(dcColumn.ColumnName) Then
                If TestCondRow(dcColumn.ColumnName) Is Nothing Then
                    strValue = ""
                Else
                    strValue = TestCondRow(dcColumn.ColumnName).ToString
                End If
                varReturn.Add(New KeyValuePair(Of String, String)(dcColumn.Caption, strValue))
            End If
        Next dcColumn

        ' Resulting order: "Test" header, test fields, "Test Conditions" header, condition fields.
        Return varReturn

    End Function

    ''' <summary>
    ''' Builds a three-section display list for one contaminant: its Contaminant fields, the
    ''' Equation row named by Model_ID, and the Property row whose CAS matches. All three lookups
    ''' have to succeed.
    ''' </summary>
    Friend Function ContamObject(ByVal intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))

        If Not bolIsInitialized Then
            Return Nothing
        End If

        Dim ContaminantRow As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow
        ' Contaminant row by Contam_ID; its CAS and Model_ID drive the next two lookups.
        ContaminantRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant.FindByContam_ID(intID)

        Dim PropertyRow As MIBENIX_Material_Emission_DatabaseDataSet.PropertyRow
        ' The CAS value is passed as text because Property is keyed by its CAS string.
        PropertyRow = MIBENIX_Material_Emission_DatabaseDataSetDB._Property.FindByCAS(ContaminantRow.CAS.ToString)

        Dim EquationRow As MIBENIX_Material_Emission_DatabaseDataSet.EquationRow
        ' Model_ID on the contaminant is the key of its row in Equation.
        EquationRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Equation.FindByEquation_ID(ContaminantRow.Model_ID)

        Dim varReturn As New ObservableCollection(Of KeyValuePair(Of String, String))
        ' Header of the contaminant section.
        varReturn.Add(New KeyValuePair(Of String, String)("Contaminant", Nothing))

        ' Key columns are hidden. CAS is not in this list, so it does appear in the contaminant
        ' section.
        Dim strExclude As New List(Of String)
        strExclude.Add("Contam_ID")
        strExclude.Add("ETest_ID")
        strExclude.Add("Model_ID")

        Dim strValue As String
        ' Caption/value pairs for the contaminant's own columns, including the ten coefficients; a
        ' database null becomes "".
        For Each dcColumn As System.Data.DataColumn In MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant.Columns
            If Not strExclude.Contains(dcColumn.ColumnName) Then
                If ContaminantRow(dcColumn.ColumnName) Is Nothing Then
                    strValue = ""
                Else
                    strValue = ContaminantRow(dcColumn.ColumnName).ToString
                End If
                varReturn.Add(New KeyValuePair(Of String, String)(dcColumn.Caption, strValue))
            End If
        Next dcColumn

        ' Header of the model section, which lists the equation row this contaminant uses.
        varReturn.Add(New KeyValuePair(Of String, String)("Contaminant Model", Nothing))

        ' Only Equation_ID is hidden in the model section.
        strExclude.Clear()
        strExclude.Add("Equation_ID")

        ' Same caption/value pass over the equation row.
        For Each dcColumn As System.Data.DataColumn In MIBENIX_Material_Emission_DatabaseDataSetDB.Equation.Columns
            If Not strExclude.Contains(dcColumn.ColumnName) Then
                If EquationRow(dcColumn.ColumnName) Is Nothing Then
                    strValue = ""
                Else
                    strValue = EquationRow(dcColumn.ColumnName).ToString
                End If
                varReturn.Add(New KeyValuePair(Of String, String)(dcColumn.Caption, strValue))
            End If
        Next dcColumn

        ' Header of the chemical-property section.
        varReturn.Add(New KeyValuePair(Of String, String)("Contaminant Properties", Nothing))

        ' Only Property_ID is hidden in the property section.
        strExclude.Clear()
        strExclude.Add("Property_ID")

        ' Same caption/value pass over the matched Property row.
        For Each dcColumn As System.Data.DataColumn In MIBENIX_Material_Emission_DatabaseDataSetDB._Property.Columns
            If Not strExclude.Contains(dcColumn.ColumnName) Then
                If PropertyRow(dcColumn.ColumnName) Is Nothing Then
                    strValue = ""
                Else
                    strValue = PropertyRow(dcColumn.ColumnName).ToString
                End If
                varReturn.Add(New KeyValuePair(Of String, String)(dcColumn.Caption, strValue))
            End If
        Next dcColumn

        ' Three headers in a fixed order: Contaminant, Contaminant Model, Contaminant Properties.
        Return varReturn

    End Function

    ''' <summary>
    ''' Returns only the model section of ContamObject for one contaminant: the Equation row reached
    ''' through the contaminant's Model_ID.
    ''' </summary>
    Friend Function ModelObject(ByVal intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))

        If Not bolIsInitialized Then
            Return Nothing
        End If

        Dim ContaminantRow As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow
        ' The ID is a Contam_ID, not an Equation_ID; the equation is found through the contaminant
        ' row.
        ContaminantRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant.FindByContam_ID(intID)

        Dim EquationRow As MIBENIX_Material_Emission_DatabaseDataSet.EquationRow
        ' The contaminant row has to exist before its Model_ID can be read here.
        EquationRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Equation.FindByEquation_ID(ContaminantRow.Model_ID)

        Dim varReturn As New ObservableCollection(Of KeyValuePair(Of String, String))

        ' Header pair for the single section.
        varReturn.Add(New KeyValuePair(Of String, String)("Contaminant Model", Nothing))

        ' Only Equation_ID is hidden.
        Dim strExclude As New List(Of String)
        strExclude.Add("Equation_ID")

        Dim strValue As String
        ' Caption/value pairs for the formula, its coefficient count and A1 to A10.
        For Each dcColumn As System.Data.DataColumn In MIBENIX_Material_Emission_DatabaseDataSetDB.Equation.Columns
            If Not strExclude.Contains(dcColumn.ColumnName) Then
                If EquationRow(dcColumn.ColumnName) Is Nothing Then
                    strValue = ""
                Else
                    strValue = EquationRow(dcColumn.ColumnName).ToString
                End If
                varReturn.Add(New KeyValuePair(Of String, String)(dcColumn.Caption, strValue))
            End If
        Next dcColumn

        ' Header followed by one pair for each Equation column except the key.
        Return varReturn

    End Function

    ''' <summary>
    ''' Returns only the property section of ContamObject: the Property row that matches the
    ''' contaminant's CAS.
    ''' </summary>
    Friend Function ContamOnlyObject(ByVal intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))

        If Not bolIsInitialized Then
            Return Nothing
        End If

        Dim ContaminantRow As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow
        ' The lookup starts from the contaminant, because Property is reached by CAS and not by
        ' Contam_ID.
        ContaminantRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant.FindByContam_ID(intID)

        Dim PropertyRow As MIBENIX_Material_Emission_DatabaseDataSet.PropertyRow
        ' Property lookup by the contaminant's CAS text, as in ContamObject.
        PropertyRow = MIBENIX_Material_Emission_DatabaseDataSetDB._Property.FindByCAS(ContaminantRow.CAS.ToString)

        Dim varReturn As New ObservableCollection(Of KeyValuePair(Of String, String))

        ' Header pair for the single section.
        varReturn.Add(New KeyValuePair(Of String, String)("Contaminant Properties", Nothing))

        ' Only Property_ID is hidden.
        Dim strExclude As New List(Of String)
        strExclude.Add("Property_ID")

        Dim strValue As String
        ' One caption/value pair for each Property column that was loaded, which depends on which
        ' Property query succeeded in the constructor.
        For Each dcColumn As System.Data.DataColumn In MIBENIX_Material_Emission_DatabaseDataSetDB._Property.Columns
            If Not strExclude.Contains(dcColumn.ColumnName) Then
                If PropertyRow(dcColumn.ColumnName) Is Nothing Then
                    strValue = ""
                Else
                    strValue = PropertyRow(dcColumn.ColumnName).ToString
                End If
                varReturn.Add(New KeyValuePair(Of String, String)(dcColumn.Caption, strValue))
            End If
        Next dcColumn

        ' Header followed by the property pairs.
        Return varReturn

    End Function

    ''' <summary>
    ''' Runs the joined MibenixSelect with the caller's clause appended and returns the matching
    ''' Contam_ID values in the order the query gives them. The clause has to be complete SQL
    ''' starting with WHERE, for example "WHERE Material.MaterialType_ID = 5".
    ''' </summary>
    Friend Function SearchMibenixDB(ByVal WhereClause As String) As List(Of Integer)

        If Not bolIsInitialized Then
            Return Nothing
        End If

        ' An empty list, and not Nothing, is returned when nothing matches.
        Dim varReturn As New List(Of Integer)

        ' Joins the fixed SELECT with the caller's text; its trailing space separates the two
        ' parts.
        comSelectCommand.CommandText = MibenixSelect & WhereClause

        ' Results go into the scratch table Contaminant1 and not into Contaminant, so the loaded
        ' contaminant data is left untouched.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                   {New System.Data.Common.DataTableMapping("Table", "Contaminant1", New System.Data.Common.DataColumnMapping() _
                   {New System.Data.Common.DataColumnMapping("Contam_ID", "Contam_ID")})})

        ' The Finally part runs even if Fill throws, so the mapping and the scratch table are
        ' never left behind for the next query; the exception still reaches the caller.
        Try
            'fill search results
            daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

            Dim _Contaminant1Row As MIBENIX_Material_Emission_DatabaseDataSet.Contaminant1Row

            ' Contaminant1 is cleared after every search, so at this point it holds only this
            ' query's rows.
            For Each _Contaminant1Row In MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant1
                ' A Contam_ID can appear more than once here if the joins produce more than one
                ' row for it.
                varReturn.Add(_Contaminant1Row.Contam_ID)
            Next
        Finally
            'clear the table mappings
            daMibenixDB.TableMappings.Clear()

            'clear the temp table
            MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant1.Clear()
        End Try

        ' Result IDs can be passed to FillSearchLists to build the category and division lists.
        Return varReturn

    End Function

    ''' <summary>
    ''' Lists the contaminants measured in one test as name/ID pairs, using the scratch table
    ''' Contaminant1. Unlike the cached lookups, this method queries the database file each time.
    ''' </summary>
    Friend Function ContamsInTest(ByVal intID As Integer) As List(Of ContamResult)

        ' The text ends in "= " so the test ID can be appended; for ID 12 the query ends with
        ' "WHERE ETest.ETest_ID = 12". The name comes from Property through the same LIKE join on
        ' CAS.
        Dim strSelect As String = "SELECT     Contaminant.Contam_ID, Property.ContamName " & _
                                  "FROM        ((Contaminant INNER JOIN Property ON Contaminant.CAS LIKE Property.CAS) " & _
                                  "INNER JOIN ETest ON Contaminant.ETest_ID = ETest.ETest_ID) " & _
                                  "WHERE ETest.ETest_ID = "

        ' Same initialization guard as the other Friend methods.
        If Not bolIsInitialized Then
            Return Nothing
        End If

        Dim varReturn As New List(Of ContamResult)

        ' An Integer's ToString gives only digits and an optional minus sign, so the appended
        ' value is always a numeric literal.
        comSelectCommand.CommandText = strSelect & intID.ToString

        ' Both selected columns are mapped into Contaminant1 so the loop below can read ContamName
        ' along with Contam_ID.
        daMibenixDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() _
                   {New System.Data.Common.DataTableMapping("Table", "Contaminant1", New System.Data.Common.DataColumnMapping() _
                   {New System.Data.Common.DataColumnMapping("Contam_ID", "Contam_ID"), _
                    New System.Data.Common.DataColumnMapping("ContamName", "ContamName")})})

        'fill search results
        daMibenixDB.Fill(MIBENIX_Material_Emission_DatabaseDataSetDB)

        Dim _Contaminant1Row As MIBENIX_Material_Emission_DatabaseDataSet.Contaminant1Row

        ' Reads the freshly filled scratch rows in the order the query returned them.
        For Each _Contaminant1Row In MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant1
            ' ContamResult takes the name first and the ID as a string second.
            varReturn.Add(New ContamResult(_Contaminant1Row.ContamName, _Contaminant1Row.Contam_ID.ToString))
        Next

        'clear the table mappings
        daMibenixDB.TableMappings.Clear()

        'clear the temp table
        MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant1.Clear()

        ' Contaminant1 has already been emptied here, so the next search starts with no leftover
        ' rows.
        Return varReturn

    End Function

    ''' <summary>
    ''' Returns the sample name of a test from the loaded ETest table. It has no initialization
    ''' guard, and intID has to match an existing test.
    ''' </summary>
    Friend Function GetTestName(ByVal intID As Integer) As String
        GetTestName = MIBENIX_Material_Emission_DatabaseDataSetDB.ETest.FindByETest_ID(intID).Sample_name
    End Function

    ''' <summary>
    ''' Names the two material hierarchies the getters below serve: Category (MCategory, MSubcat,
    ''' Material) and Division (MFDivision, MFSubdiv, Material).
    ''' </summary>
    Enum enuView
        Category
        Division
    End Enum

    ''' <summary>
    ''' Top level of the category view: every loaded MCategory row, as an array.
    ''' </summary>
    Public Function GetAllCategories() As MIBENIX_Material_Emission_DatabaseDataSet.MCategoryRow()
        ' Select with no filter returns all rows of the table.
        GetAllCategories = MIBENIX_Material_Emission_DatabaseDataSetDB.MCategory.Select
    End Function

    ''' <summary>
    ''' A single subcategory by its key, or Nothing when there is no such key.
    ''' </summary>
    Public Function GetSubCatByID(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MSubcatRow
        ' The key column is evidently Short, so the ID is narrowed first; a value above 32767,
        ' such as 40000, makes Convert.ToInt16 throw OverflowException.
        GetSubCatByID = MIBENIX_Material_Emission_DatabaseDataSetDB.MSubcat.FindByMSubcat_ID(Convert.ToInt16(ID))
    End Function

    ''' <summary>
    ''' Children of a category in the category view, filtered on MCat_ID.
    ''' </summary>
    Public Function GetSubCatsForCategory(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MSubcatRow()
        ' DataTable filter expression: ID 3 gives "MCat_ID = 3"; an ID with no match returns an
        ' empty array, not Nothing.
        GetSubCatsForCategory = MIBENIX_Material_Emission_DatabaseDataSetDB.MSubcat.Select("MCat_ID = " & ID)
    End Function

    ''' <summary>
    ''' A single material by MaterialType_ID, or Nothing when there is no match.
    ''' </summary>
    Public Function GetMaterialByID(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow
        GetMaterialByID = MIBENIX_Material_Emission_DatabaseDataSetDB.Material.FindByMaterialType_ID(ID)
    End Function

    ''' <summary>
    ''' Materials under one subcategory, in the category view.
    ''' </summary>
    Public Function GetMaterialsForSubCat(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow()
        ' Filter expression on the loaded Material table, for example "MSubcat_ID = 8".
        GetMaterialsForSubCat = MIBENIX_Material_Emission_DatabaseDataSetDB.Material.Select("MSubcat_ID = " & ID)
    End Function

    ''' <summary>
    ''' A single test by ETest_ID, or Nothing when there is no match.
    ''' </summary>
    Public Function GetTestByID(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.ETestRow
        GetTestByID = MIBENIX_Material_Emission_DatabaseDataSetDB.ETest.FindByETest_ID(ID)
    End Function

    ''' <summary>
    ''' Tests run on one material: ETest rows whose MaterialType_ID equals the ID.
    ''' </summary>
    Public Function GetTestsForMaterial(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.ETestRow()
        ' Empty array when the material has no tests.
        GetTestsForMaterial = MIBENIX_Material_Emission_DatabaseDataSetDB.ETest.Select("MaterialType_ID = " & ID)
    End Function

    ''' <summary>
    ''' A single contaminant by Contam_ID, or Nothing when there is no match.
    ''' </summary>
    Public Function GetContamByID(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow
        GetContamByID = MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant.FindByContam_ID(ID)
    End Function

    ''' <summary>
    ''' The Property row for a CAS string. It runs the same lookup as GetPropertyByID.
    ''' </summary>
    Public Function GetPropertyRowForContam(ByVal CAS As String) As MIBENIX_Material_Emission_DatabaseDataSet.PropertyRow
        GetPropertyRowForContam = MIBENIX_Material_Emission_DatabaseDataSetDB._Property.FindByCAS(CAS)
    End Function

    ''' <summary>
    ''' Contaminants measured in one test, read from the cached Contaminant table and not from the
    ''' database file, unlike ContamsInTest.
    ''' </summary>
    Public Function GetContamsForTest(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow()
        ' Filter on ETest_ID, for example ID 4 gives "ETest_ID = 4".
        GetContamsForTest = MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant.Select("ETest_ID = " & ID)
    End Function

    ''' <summary>
    ''' A single subdivision by MFSubdiv_ID, or Nothing when there is no match.
    ''' </summary>
    Public Function GetSubDivByID(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MFSubdivRow
        GetSubDivByID = MIBENIX_Material_Emission_DatabaseDataSetDB.MFSubdiv.FindByMFSubdiv_ID(ID)
    End Function

    ''' <summary>
    ''' Children of a division in the division view, filtered on MFDiv_ID.
    ''' </summary>
    Public Function GetSubDivsForDivision(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MFSubdivRow()
        GetSubDivsForDivision = MIBENIX_Material_Emission_DatabaseDataSetDB.MFSubdiv.Select("MFDiv_ID = " & ID)
    End Function

    ''' <summary>
    ''' Materials under one subdivision, in the division view.
    ''' </summary>
    Public Function GetMaterialsForSubDiv(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow()
        GetMaterialsForSubDiv = MIBENIX_Material_Emission_DatabaseDataSetDB.Material.Select("MFSubdiv_ID = " & ID)
    End Function

    ''' <summary>
    ''' Top level of the division view: every loaded MFDivision row.
    ''' </summary>
    Public Function GetAllDivisions() As MIBENIX_Material_Emission_DatabaseDataSet.MFDivisionRow()
        GetAllDivisions = MIBENIX_Material_Emission_DatabaseDataSetDB.MFDivision.Select
    End Function

    ''' <summary>
    ''' A single category by key; like GetSubCatByID, it narrows the ID to Int16 and throws on
    ''' values outside that range.
    ''' </summary>
    Public Function GetCategoryByID(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MCategoryRow
        GetCategoryByID = MIBENIX_Material_Emission_DatabaseDataSetDB.MCategory.FindByMCat_ID(Convert.ToInt16(ID))
    End Function

    ''' <summary>
    ''' A single division by MFDiv_ID, or Nothing when there is no match.
    ''' </summary>
    Public Function GetDivisionByID(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.MFDivisionRow
        GetDivisionByID = MIBENIX_Material_Emission_DatabaseDataSetDB.MFDivision.FindByMFDiv_ID(ID)
    End Function

    ''' <summary>
    ''' Despite the ID in its name, this looks up Property by CAS text.
    ''' </summary>
    Public Function GetPropertyByID(ByVal CAS As String) As MIBENIX_Material_Emission_DatabaseDataSet.PropertyRow
        GetPropertyByID = MIBENIX_Material_Emission_DatabaseDataSetDB._Property.FindByCAS(CAS)
    End Function

    ''' <summary>
    ''' A single equation by Equation_ID, the value that Contaminant.Model_ID refers to.
    ''' </summary>
    Public Function GetEquationByID(ByVal ID As Integer) As MIBENIX_Material_Emission_DatabaseDataSet.EquationRow
        GetEquationByID = MIBENIX_Material_Emission_DatabaseDataSetDB.Equation.FindByEquation_ID(ID)
    End Function

    ''' <summary>
    ''' Use contamids to build search lists. This will help build the lists of
    ''' contaminants by primary groups and subgroups.
    ''' </summary>
    ''' <param name="IDs">List of contaminant IDs</param>
    ''' <remarks></remarks>
    Public Sub FillSearchLists(ByVal IDs As List(Of Integer))

        'get full list
        SearchContamList = IDs

        'primary
        SearchCategoryList = New System.Collections.Generic.List(Of Integer)
        ' Each call replaces the lists, so results from an earlier search do not carry over.
        SearchSubCatList = New System.Collections.Generic.List(Of Integer)
        SearchDivisionList = New System.Collections.Generic.List(Of Integer)
        SearchSubDivList = New System.Collections.Generic.List(Of Integer)
        SearchMaterialList = New System.Collections.Generic.List(Of Integer)

        'test
        SearchTestList = New System.Collections.Generic.List(Of Integer)

       
        ' For each contaminant, walks up both hierarchies: contaminant to test to material, then
        ' material to subcategory to category, and material to subdivision to division. Every ID
        ' in the chain has to resolve, because the rows are used without checks. Example: IDs 7
        ' and 9 both in test 4 leave SearchTestList holding just 4.
        For Each intID As Integer In IDs
            '**get contaminant row***
            Dim _ContaminantRow As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Contaminant.FindByContam_ID(intID)


            '**get test row
            Dim _TestRow As MIBENIX_Material_Emission_DatabaseDataSet.ETestRow = MIBENIX_Material_Emission_DatabaseDataSetDB.ETest.FindByETest_ID(_ContaminantRow.ETest_ID)
            ' Contains before Add keeps each list free of duplicates, in the order the IDs were
            ' first seen; each check scans the whole list.
            If Not SearchTestList.Contains(_TestRow.ETest_ID) Then SearchTestList.Add(_TestRow.ETest_ID)

            '**get material row
            Dim _MaterialRow As MIBENIX_Material_Emission_DatabaseDataSet.MaterialRow = MIBENIX_Material_Emission_DatabaseDataSetDB.Material.FindByMaterialType_ID(_TestRow.MaterialType_ID)
            ' The material comes from the test row's MaterialType_ID.
            If Not SearchMaterialList.Contains(_MaterialRow.MaterialType_ID) Then SearchMaterialList.Add(_MaterialRow.MaterialType_ID)

            '**get subcategory row
            Dim _SubCatRow As MIBENIX_Material_Emission_DatabaseDataSet.MSubcatRow = MIBENIX_Material_Emission_DatabaseDataSetDB.MSubcat.FindByMSubcat_ID(_MaterialRow.MSubcat_ID)
            ' Subcategory reached from the material's MSubcat_ID.
            If Not SearchSubCatList.Contains(_SubCatRow.MSubcat_ID) Then SearchSubCatList.Add(_SubCatRow.MSubcat_ID)
            ' The category ID is read from the subcategory row itself; no MCategory lookup is
            ' needed.
            If Not SearchCategoryList.Contains(_SubCatRow.MCat_ID) Then SearchCategoryList.Add(_SubCatRow.MCat_ID)

            '**get subdivision row
            Dim _SubDivRow As MIBENIX_Material_Emission_DatabaseDataSet.MFSubdivRow = MIBENIX_Material_Emission_DatabaseDataSetDB.MFSubdiv.FindByMFSubdiv_ID(_MaterialRow.MFSubdiv_ID)
            ' Subdivision reached from the material's MFSubdiv_ID.
            If Not SearchSubDivList.Contains(_SubDivRow.MFSubdiv_ID) Then SearchSubDivList.Add(_SubDivRow.MFSubdiv_ID)
            ' The division ID is read from the subdivision row; no MFDivision lookup is needed.
            If Not SearchDivisionList.Contains(_SubDivRow.MFDiv_ID) Then SearchDivisionList.Add(_SubDivRow.MFDiv_ID)
            
           
        Next
       
    End Sub

#End Region

#Region "Search Properties"
    ''' <summary>
    ''' Distinct MCat_IDs reached by the last FillSearchLists call; Nothing until that method has
    ''' run.
    ''' </summary>
    Public SearchCategoryList As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' Distinct MSubcat_IDs from the last FillSearchLists call.
    ''' </summary>
    Public SearchSubCatList As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' Distinct MFDiv_IDs from the last FillSearchLists call.
    ''' </summary>
    Public SearchDivisionList As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' Distinct MFSubdiv_IDs from the last FillSearchLists call.
    ''' </summary>
    Public SearchSubDivList As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' Distinct MaterialType_IDs from the last FillSearchLists call.
    ''' </summary>
    Public SearchMaterialList As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' Distinct ETest_IDs from the last FillSearchLists call.
    ''' </summary>
    Public SearchTestList As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' The very list object passed to FillSearchLists, not a copy, so later changes by the caller
    ''' show up here.
    ''' </summary>
    Public SearchContamList As List(Of Integer)
#End Region
End Class
