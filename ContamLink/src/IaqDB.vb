Imports System.Collections.ObjectModel
Imports System.Data.OleDb
''' <summary>
''' Loads the lookup tables of an Access emission database into one in-memory typed DataSet when
''' constructed, then answers lookups from that copy. After construction, only SearchIaqDB and
''' ContamsInTest read the database file again, and both pass their rows through the scratch
''' Contaminant1 table and empty it afterwards. The ...Object methods flatten rows into
''' caption/value pairs for display, the Get... methods return typed rows, and FillSearchLists turns
''' contaminant IDs into the tests, materials, types and categories that hold them.
''' </summary>
Public Class IaqDB

    ''' <summary>
    ''' Fixed front half of every search query. It inner-joins Contaminant to Property, Equation and
    ''' ETest, and ETest on through Reference, Testcond, Material, Types and Category, so a caller's
    ''' clause can test a column of any of these tables while only Contam_ID comes back. Because
    ''' every join is inner, a contaminant with no matching row in any joined table never appears in
    ''' results. The nested parentheses are the form Access SQL requires for several joins, and the
    ''' trailing space lets SearchIaqDB append its clause directly.
    ''' </summary>
    Private IAQSelect As String = "SELECT     Contam_ID " & _
"FROM         (((((((Contaminant INNER JOIN Property ON Contaminant.Property_ID = Property.Property_ID) " & _
"INNER JOIN ETest ON Contaminant.ETest_ID = ETest.ETest_ID) INNER JOIN Equation ON Contaminant.Model_ID = Equation.Equation_ID) " & _
"INNER JOIN Reference ON ETest.ReferenceID = Reference.ReferenceID) INNER JOIN " & _
"Testcond ON ETest.TestCond_ID = Testcond.TestCond_ID) INNER JOIN " & _
"Material ON ETest.MaterialType_ID = Material.MaterialType_ID) INNER JOIN " & _
"Types ON Material.TypeID = Types.TypeID) INNER JOIN " & _
"Category ON Types.CatID = Category.CategoryID "

    ''' <summary>
    ''' Becomes True only at the end of the constructor, after every table has been filled. The
    ''' ...Object methods, the two database queries and FillSearchLists return Nothing or do nothing
    ''' while it is False.
    ''' </summary>
    Private bolIsInitialized As Boolean = False

    ''' <summary>
    ''' Nothing here opens this connection, so each Fill opens it and closes it again by itself; it
    ''' is not held open between calls.
    ''' </summary>
    Private WithEvents conIaqDB As New OleDbConnection
    Private strDatabaseFilename As String
    ''' <summary>
    ''' The in-memory copy that all lookups read. The nine tables loaded in the constructor keep
    ''' their rows for the life of this object; only Contaminant1 is emptied after each query.
    ''' </summary>
    Private WithEvents EPA_Sources_of_Indoor_Air_EmissionsDataSetDB As EPA_Sources_of_Indoor_Air_EmissionsDataSet

    ''' <summary>
    ''' One select-only adapter and its single command serve every query. Each use sets
    ''' comSelectCommand.CommandText, maps the default result name "Table" to the target DataTable,
    ''' fills, and then clears the mappings.
    ''' </summary>
    Private WithEvents daIaqDB As OleDbDataAdapter
    Private WithEvents comSelectCommand As OleDbCommand


    ''' <summary>
    ''' Loads nine tables in this sequence: Category, Contaminant, Equation, ETest, Material,
    ''' Property, Reference, Testcond, Types. A failure such as a missing file, a missing provider
    ''' or a renamed column throws out of the constructor, so no object is returned and
    ''' bolIsInitialized is never set.
    ''' </summary>
    Public Sub New(DatabaseFilename As String)
        strDatabaseFilename = DatabaseFilename
        ' Reads the Access file named by the caller through the ACE OLE DB 12.0 provider.
        conIaqDB.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strDatabaseFilename

        EPA_Sources_of_Indoor_Air_EmissionsDataSetDB = New EPA_Sources_of_Indoor_Air_EmissionsDataSet

        'build select-only data adapter

        daIaqDB = New OleDbDataAdapter()
        comSelectCommand = New OleDbCommand()
        comSelectCommand.Connection = conIaqDB
        ' Only SelectCommand is set and no Update is ever called, so this class reads from the
        ' file and never writes back to it.
        daIaqDB.SelectCommand = comSelectCommand

        'fill the tables with the select data adapter

        comSelectCommand.CommandText = "SELECT category, CategoryID FROM Category"
        ' Fill names its first result set "Table". This mapping sends those rows into the
        ' dataset's Category table under the same column names; without it, Fill would create or
        ' fill a DataTable literally named "Table" instead.
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Category", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("category", "category"), New System.Data.Common.DataColumnMapping("CategoryID", "CategoryID")})})
        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        ' Cleared after each Fill so the next statement can map the same source name "Table" to a
        ' different DataTable.
        daIaqDB.TableMappings.Clear()

        ' These rows go into the Contaminant table, which is separate from the Contaminant1
        ' scratch table used by searches, so they are never cleared.
        comSelectCommand.CommandText = "SELECT [Analytical Method], Coeff_1, Coeff_10, Coeff_2, Coeff_3, Coeff_4, Coeff_5, Coeff_6, Coeff_7, Coeff_8, Coeff_9, Contam_ID, ContamDescription, ETest_ID, [Max emission factor], [Max emission uncertainty], [Mean emission factor], [Mean emission uncertainty], [Measurement time], [Median emission factor], [Median emission uncertainty], [Min emission factor], [Min emission uncertainty], Model_ID, Property_ID, [Sampling Period (h)], Units, [Sample Volume (m^3)] FROM Contaminant"
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Contaminant", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Analytical Method", "Analytical Method"), New System.Data.Common.DataColumnMapping("Coeff_1", "Coeff_1"), New System.Data.Common.DataColumnMapping("Coeff_10", "Coeff_10"), New System.Data.Common.DataColumnMapping("Coeff_2", "Coeff_2"), New System.Data.Common.DataColumnMapping("Coeff_3", "Coeff_3"), New System.Data.Common.DataColumnMapping("Coeff_4", "Coeff_4"), New System.Data.Common.DataColumnMapping("Coeff_5", "Coeff_5"), New System.Data.Common.DataColumnMapping("Coeff_6", "Coeff_6"), New System.Data.Common.DataColumnMapping("Coeff_7", "Coeff_7"), New System.Data.Common.DataColumnMapping("Coeff_8", "Coeff_8"), New System.Data.Common.DataColumnMapping("Coeff_9", "Coeff_9"), New System.Data.Common.DataColumnMapping("Contam_ID", "Contam_ID"), New System.Data.Common.DataColumnMapping("ContamDescription", "ContamDescription"), New System.Data.Common.DataColumnMapping("ETest_ID", "ETest_ID"), New System.Data.Common.DataColumnMapping("Max emission factor", "Max emission factor"), New System.Data.Common.DataColumnMapping("Max emission uncertainty", "Max emission uncertainty"), New System.Data.Common.DataColumnMapping("Mean emission factor", "Mean emission factor"), New System.Data.Common.DataColumnMapping("Mean emission uncertainty", "Mean emission uncertainty"), New System.Data.Common.DataColumnMapping("Measurement time", "Measurement time"), New System.Data.Common.DataColumnMapping("Median emission factor", "Median emission factor"), New System.Data.Common.DataColumnMapping("Median emission uncertainty", "Median emission uncertainty"), New System.Data.Common.DataColumnMapping("Min emission factor", "Min emission factor"), New System.Data.Common.DataColumnMapping("Min emission uncertainty", "Min emission uncertainty"), New System.Data.Common.DataColumnMapping("Model_ID", "Model_ID"), New System.Data.Common.DataColumnMapping("Property_ID", "Property_ID"), New System.Data.Common.DataColumnMapping("Sampling Period (h)", "Sampling Period (h)"), New System.Data.Common.DataColumnMapping("Units", "Units"), New System.Data.Common.DataColumnMapping("Sample Volume (m^3)", "Sample Volume (m^3)")})})
        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        daIaqDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT Description, Equation, Equation_ID, NoOfCoef, [Source Model Type] FROM Equation"
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Equation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("Equation", "Equation"), New System.Data.Common.DataColumnMapping("Equation_ID", "Equation_ID"), New System.Data.Common.DataColumnMapping("NoOfCoef", "NoOfCoef"), New System.Data.Common.DataColumnMapping("Source Model Type", "Source Model Type")})})
        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        daIaqDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT ETest_ID, ETestNotes, MaterialType_ID, [Product Age (h)], ReferenceID, [Sample loading (1/m)], [Sample name], [Surface area (m^2)], TestCond_ID, [Sample substrate] FROM ETest"
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ETest", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ETest_ID", "ETest_ID"), New System.Data.Common.DataColumnMapping("MaterialType_ID", "MaterialType_ID"), New System.Data.Common.DataColumnMapping("TestCond_ID", "TestCond_ID"), New System.Data.Common.DataColumnMapping("Sample name", "Sample name"), New System.Data.Common.DataColumnMapping("Surface area (m^2)", "Surface area (m^2)"), New System.Data.Common.DataColumnMapping("Sample loading (1/m)", "Sample loading (1/m)"), New System.Data.Common.DataColumnMapping("ETestNotes", "ETestNotes"), New System.Data.Common.DataColumnMapping("Number of Measurements", "Number of Measurements"), New System.Data.Common.DataColumnMapping("Product Age (h)", "Product Age (h)"), New System.Data.Common.DataColumnMapping("ReferenceID", "ReferenceID"), New System.Data.Common.DataColumnMapping("Sample substrate", "Sample substrate")})})
        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        daIaqDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT MaterialType_ID, MaterialTypeName, MatNotes, NAICS, TypeID FROM Material"
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Material", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MaterialType_ID", "MaterialType_ID"), New System.Data.Common.DataColumnMapping("MaterialTypeName", "MaterialTypeName"), New System.Data.Common.DataColumnMapping("MatNotes", "MatNotes"), New System.Data.Common.DataColumnMapping("TypeID", "TypeID"), New System.Data.Common.DataColumnMapping("NAICS", "NAICS")})})

        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        daIaqDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT CASN, ContamName, [Molecular weight], Property_ID, PropNotes FROM Property"
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Property", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Property_ID", "Property_ID"), New System.Data.Common.DataColumnMapping("ContamName", "ContamName"), New System.Data.Common.DataColumnMapping("Molecular weight", "Molecular weight"), New System.Data.Common.DataColumnMapping("PropNotes", "PropNotes"), New System.Data.Common.DataColumnMapping("CASN", "CASN")})})
        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        daIaqDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT [Reference abbreviation], [Reference degree], [Reference name], ReferenceID FROM Reference"
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Reference", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ReferenceID", "ReferenceID"), New System.Data.Common.DataColumnMapping("Reference name", "Reference name"), New System.Data.Common.DataColumnMapping("Reference degree", "Reference degree"), New System.Data.Common.DataColumnMapping("Reference abbreviation", "Reference abbreviation")})})
        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        daIaqDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT [Air change rate (1/h)], [Air change rate uncertainty (+/- 1/h)], [Test facility construction material], [Test Facility Type], [Humidity (%)], [Humidity Uncertainty (+/- %)], [Individual VOC <= 2 ug/m^3)], [Sum VOC <= 10 ug/m^3)], [Surface Air Velocity (m/s)], TCondNotes, [Temperature ( C)], [Temperature Uncertainty (+/- C)], TestCond_ID, [Turbulent Kinetic Energy], [Test facility volume (m^3)], [Test Condition Name] FROM Testcond"
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Testcond", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("TestCond_ID", "TestCond_ID"), New System.Data.Common.DataColumnMapping("Test Condition Name", "Test Condition Name"), New System.Data.Common.DataColumnMapping("Temperature ( C)", "Temperature ( C)"), New System.Data.Common.DataColumnMapping("Temperature Uncertainty (+/- C)", "Temperature Uncertainty (+/- C)"), New System.Data.Common.DataColumnMapping("Humidity (%)", "Humidity (%)"), New System.Data.Common.DataColumnMapping("Humidity Uncertainty (+/- %)", "Humidity Uncertainty (+/- %)"), New System.Data.Common.DataColumnMapping("Surface Air Velocity (m/s)", "Surface Air Velocity (m/s)"), New System.Data.Common.DataColumnMapping("Turbulent Kinetic Energy", "Turbulent Kinetic Energy"), New System.Data.Common.DataColumnMapping("Air change rate (1/h)", "Air change rate (1/h)"), New System.Data.Common.DataColumnMapping("Air change rate uncertainty (+/- 1/h)", "Air change rate uncertainty (+/- 1/h)"), New System.Data.Common.DataColumnMapping("Test facility construction material", "Test facility construction material"), New System.Data.Common.DataColumnMapping("Test Facility Type", "Test Facility Type"), New System.Data.Common.DataColumnMapping("Test facility volume (m^3)", "Test facility volume (m^3)"), New System.Data.Common.DataColumnMapping("TCondNotes", "TCondNotes"), New System.Data.Common.DataColumnMapping("Individual VOC <= 2 ug/m^3)", "Individual VOC <= 2 ug/m^3)"), New System.Data.Common.DataColumnMapping("Sum VOC <= 10 ug/m^3)", "Sum VOC <= 10 ug/m^3)")})})
        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        daIaqDB.TableMappings.Clear()

        comSelectCommand.CommandText = "SELECT CatID, Type, TypeID FROM Types"
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Types", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CatID", "CatID"), New System.Data.Common.DataColumnMapping("Type", "Type"), New System.Data.Common.DataColumnMapping("TypeID", "TypeID")})})
        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)
        daIaqDB.TableMappings.Clear()

        ' Set last, so it is True only if all nine fills above succeeded.
        bolIsInitialized = True
    End Sub

    ''' <summary>
    ''' Builds a display list for one MaterialType_ID. It starts with a header pair ("Material",
    ''' Nothing), then adds one pair per Material column except the two ID columns, keyed by column
    ''' caption. Header entries are the only ones whose value is Nothing; field values are always
    ''' strings. Example: a row whose MaterialTypeName is "Vinyl" gives ("MaterialTypeName",
    ''' "Vinyl") when the column keeps its default caption.
    ''' </summary>
    Friend Function MaterialObject(intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))
        Dim myMaterialCon As EPA_Sources_of_Indoor_Air_EmissionsDataSet.MaterialRow

        If Not bolIsInitialized Then
            Return Nothing
        End If
        ' Primary-key lookup in the in-memory table; no database access happens here.
        myMaterialCon = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Material.FindByMaterialType_ID(intID)
        Dim existingList As New List(Of String)
        Dim data As New ObservableCollection(Of KeyValuePair(Of String, String))

        Dim testvalue As String
        data.Add(New KeyValuePair(Of String, String)("Material", Nothing))

        ' These key columns are left out; every other column of the table is shown, in the table's
        ' column order.
        existingList.Add("MaterialType_ID")
        existingList.Add("TypeID")

        ' The columns come from the DataTable's schema, not from the SELECT, so a column added to
        ' the dataset appears in this list automatically.
        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Material.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                ' A database null arrives as DBNull rather than Nothing. DBNull's ToString is the
                ' empty string, so null fields also end up as "".
                If (myMaterialCon(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myMaterialCon(mydatacolumn.ColumnName).ToString()
                End If

                ' The caption equals the column name unless the dataset sets a different caption.
                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next
        Return data
    End Function

    ''' <summary>
    ''' Takes an ETest_ID and builds three sections in order, each starting with a header pair whose
    ''' value is Nothing. "Test" holds the ETest fields, "Test Conditions" the linked Testcond row,
    ''' and "Test Reference" the linked Reference row. The two linked rows are found through the
    ''' test row's TestCond_ID and ReferenceID.
    ''' </summary>
    Friend Function TestObject(intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))
        Dim myReferenceCon As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ReferenceRow
        Dim myTestCon As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ETestRow
        Dim myCondCon As EPA_Sources_of_Indoor_Air_EmissionsDataSet.TestcondRow

        If Not bolIsInitialized Then
            Return Nothing
        End If
        ' All three rows are key lookups in the in-memory tables; the two that follow depend on
        ' the test row found here.
        myTestCon = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.ETest.FindByETest_ID(intID)
        myReferenceCon = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Reference.FindByReferenceID(myTestCon.ReferenceID)
        myCondCon = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Testcond.FindByTestCond_ID(myTestCon.TestCond_ID)


        Dim existingList As New List(Of String)
        Dim data As New ObservableCollection(Of KeyValuePair(Of String, String))

        Dim testvalue As String
        data.Add(New KeyValuePair(Of String, String)("Test", Nothing))

        ' The test's own key and its three link columns are hidden; the rows that TestCond_ID and
        ' ReferenceID point to are shown as whole sections below instead.
        existingList.Add("ETest_ID")
        existingList.Add("MaterialType_ID")
        existingList.Add("TestCond_ID")
        existingList.Add("ReferenceID")

        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.ETest.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                If (myTestCon(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myTestCon(mydatacolumn.ColumnName).ToString()
                End If

                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next

        ' The exclusion list is reset for each section because each table has its own key column
        ' to hide.
        data.Add(New KeyValuePair(Of String, String)("Test Conditions", Nothing))
        existingList.Clear()
        existingList.Add("TestCond_ID")

        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Testcond.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                If (myCondCon(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myCondCon(mydatacolumn.ColumnName).ToString()
                End If

                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next

        ' Same pattern for the reference row, where only ReferenceID is hidden.
        data.Add(New KeyValuePair(Of String, String)("Test Reference", Nothing))
        existingList.Clear()
        existingList.Add("ReferenceID")

        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Reference.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                If (myReferenceCon(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myReferenceCon(mydatacolumn.ColumnName).ToString()
                End If

                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next
        Return data
    End Function

    ''' <summary>
    ''' Takes a Contam_ID and builds three sections. "Contaminant" holds its own fields without the
    ''' four ID columns, "Contaminant Model" comes from the Equation row named by Model_ID, and
    ''' "Contaminant Properties" comes from the Property row named by Property_ID. The test the
    ''' contaminant belongs to is not included here; TestObject covers that.
    ''' </summary>
    Friend Function ContamObject(intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))

        If Not bolIsInitialized Then
            Return Nothing
        End If
        Dim myContamRow As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow
        Dim myPropertyRow As EPA_Sources_of_Indoor_Air_EmissionsDataSet.PropertyRow
        Dim myModelRow As EPA_Sources_of_Indoor_Air_EmissionsDataSet.EquationRow

        ' Model_ID in Contaminant is matched against Equation_ID, the same link the IAQSelect join
        ' uses.
        myContamRow = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant.FindByContam_ID(intID)
        ' The typed table for Property is exposed as _Property, since Property is a Visual Basic
        ' keyword.
        myPropertyRow = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB._Property.FindByProperty_ID(myContamRow.Property_ID)
        myModelRow = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Equation.FindByEquation_ID(myContamRow.Model_ID)


        Dim existingList As New List(Of String)
        Dim data As New ObservableCollection(Of KeyValuePair(Of String, String))

        Dim testvalue As String
        data.Add(New KeyValuePair(Of String, String)("Contaminant", Nothing))

        existingList.Add("Contam_ID")
        existingList.Add("ETest_ID")
        existingList.Add("Model_ID")
        existingList.Add("Property_ID")

        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                If (myContamRow(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myContamRow(mydatacolumn.ColumnName).ToString()
                End If

                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next

        data.Add(New KeyValuePair(Of String, String)("Contaminant Model", Nothing))
        existingList.Clear()
        existingList.Add("Equation_ID")

        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Equation.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                If (myModelRow(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myModelRow(mydatacolumn.ColumnName).ToString()
                End If

                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next

        data.Add(New KeyValuePair(Of String, String)("Contaminant Properties", Nothing))
        existingList.Clear()
        existingList.Add("Property_ID")

        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB._Property.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                If (myPropertyRow(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myPropertyRow(mydatacolumn.ColumnName).ToString()
                End If

                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next

        Return data
    End Function

    ''' <summary>
    ''' Takes a Contam_ID, like ContamObject, but returns only the "Contaminant Properties" section,
    ''' built from the linked Property row with Property_ID hidden.
    ''' </summary>
    Friend Function ContamOnlyObject(intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))

        If Not bolIsInitialized Then
            Return Nothing
        End If
        Dim myContamRow As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow
        Dim myPropertyRow As EPA_Sources_of_Indoor_Air_EmissionsDataSet.PropertyRow


        myContamRow = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant.FindByContam_ID(intID)
        myPropertyRow = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB._Property.FindByProperty_ID(myContamRow.Property_ID)


        Dim existingList As New List(Of String)
        Dim data As New ObservableCollection(Of KeyValuePair(Of String, String))

        Dim testvalue As String

        data.Add(New KeyValuePair(Of String, String)("Contaminant Properties", Nothing))
        existingList.Clear()
        existingList.Add("Property_ID")

        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB._Property.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                If (myPropertyRow(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myPropertyRow(mydatacolumn.ColumnName).ToString()
                End If

                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next

        Return data
    End Function


    ''' <summary>
    ''' The argument is a Contam_ID, not an Equation_ID. The contaminant row is found first, and its
    ''' Model_ID selects the Equation row, whose fields without Equation_ID form a single
    ''' "Contaminant Model" section.
    ''' </summary>
    Friend Function ModelObject(intID As Integer) As ObservableCollection(Of KeyValuePair(Of String, String))

        If Not bolIsInitialized Then
            Return Nothing
        End If

        Dim myContamRow As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow
        Dim myModelRow As EPA_Sources_of_Indoor_Air_EmissionsDataSet.EquationRow

        myContamRow = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant.FindByContam_ID(intID)
        myModelRow = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Equation.FindByEquation_ID(myContamRow.Model_ID)


        Dim existingList As New List(Of String)
        Dim data As New ObservableCollection(Of KeyValuePair(Of String, String))

        Dim testvalue As String

        data.Add(New KeyValuePair(Of String, String)("Contaminant Model", Nothing))
        existingList.Clear()
        existingList.Add("Equation_ID")

        For Each mydatacolumn As DataColumn In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Equation.Columns

            If Not existingList.Contains(mydatacolumn.ColumnName) Then
                If (myModelRow(mydatacolumn.ColumnName) Is Nothing) Then
                    testvalue = ""
                Else
                    testvalue = myModelRow(mydatacolumn.ColumnName).ToString()
                End If

                data.Add(New KeyValuePair(Of String, String)(mydatacolumn.Caption, testvalue))
            End If
        Next


        Return data
    End Function

    ''' <summary>
    ''' Runs IAQSelect plus the caller's text against the database file and returns the matching
    ''' Contam_IDs in the scratch table's row order. The text is appended verbatim, so it must be
    ''' valid Access SQL that follows the joins, normally a WHERE clause; an empty string returns
    ''' every fully joined contaminant. Example: "WHERE Category.CategoryID = 3" produces "... ON
    ''' Types.CatID = Category.CategoryID WHERE Category.CategoryID = 3".
    ''' </summary>
    Friend Function SearchIaqDB(WhereClause As String) As List(Of Integer)
        Dim Contam1Stuff As EPA_Sources_of_Indoor_Air_EmissionsDataSet.Contaminant1Row
        Dim ResultDictionary As New List(Of Integer)

        If Not bolIsInitialized Then
            Return Nothing
        End If

        comSelectCommand.CommandText = IAQSelect & WhereClause
        ' The results go into the scratch Contaminant1 table, so the loaded Contaminant table is
        ' left untouched.
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Contaminant1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Contam_ID", "Contam_ID")})})

        ' The Finally step runs even when the SQL fails, so a bad clause still leaves the adapter
        ' with no mappings and Contaminant1 empty for the next query. The exception itself still
        ' reaches the caller.
        Try
            daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)

            For Each Contam1Stuff In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant1
                ResultDictionary.Add(Contam1Stuff.Contam_ID)
            Next
        Finally
            daIaqDB.TableMappings.Clear()
            ' Emptied so the next search or ContamsInTest starts from no rows; Fill only adds
            ' rows, and any leftovers would be returned again.
            EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant1.Clear()
        End Try


        Return ResultDictionary
    End Function

    ''' <summary>
    ''' Queries the file for every contaminant of one test and returns a ContamResult for each,
    ''' holding its name and its ID as a string. It shares the command, the mappings and the
    ''' Contaminant1 scratch table with SearchIaqDB, so the two must not run at the same time.
    ''' </summary>
    Friend Function ContamsInTest(intID As Integer) As List(Of ContamResult)
        Dim Contam1Stuff As EPA_Sources_of_Indoor_Air_EmissionsDataSet.Contaminant1Row
        Dim ResultList As List(Of ContamResult)
        ' The Property join supplies the name, and the ETest join keeps only contaminants whose
        ' test exists. Example: intID 12 is appended as text, giving "... WHERE ETest.ETest_ID =
        ' 12".
        Dim ContamSelect As String = "SELECT     Contaminant.Contam_ID, Property.ContamName" & _
        " FROM        ((Contaminant INNER JOIN Property ON Contaminant.Property_ID = Property.Property_ID) INNER JOIN ETest ON Contaminant.ETest_ID = ETest.ETest_ID)" & _
        " WHERE ETest.ETest_ID = "

        If Not bolIsInitialized Then
            Return Nothing
        End If

        ResultList = New List(Of ContamResult)

        comSelectCommand.CommandText = ContamSelect & intID.ToString()
        daIaqDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Contaminant1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Contam_ID", "Contam_ID"), New System.Data.Common.DataColumnMapping("ContamName", "ContamName")})})

        daIaqDB.Fill(EPA_Sources_of_Indoor_Air_EmissionsDataSetDB)

        For Each Contam1Stuff In EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant1
            ' ContamResult receives the name first and the ID second.
            ResultList.Add(New ContamResult(Contam1Stuff.ContamName, Contam1Stuff.Contam_ID.ToString))
        Next

        ' Same cleanup as in SearchIaqDB, done after the loop, so the scratch table is empty again
        ' when this method returns normally.
        daIaqDB.TableMappings.Clear()
        EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant1.Clear()


        Return ResultList
    End Function

    ''' <summary>
    ''' Reads Sample_name from the in-memory ETest row with this key.
    ''' </summary>
    Friend Function GetTestName(intID As Integer) As String

        Dim ResultStr As String = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.ETest.FindByETest_ID(intID).Sample_name
        Return ResultStr
    End Function
    ''' <summary>
    ''' Filled by FillSearchLists. They stay Nothing until it first runs and are replaced wholesale
    ''' on each run.
    ''' </summary>
    Public SearchCategoryList As List(Of Integer)
    Public SearchTypeList As List(Of Integer)
    Public SearchMaterialList As List(Of Integer)
    Public SearchTestList As List(Of Integer)
    Public SearchContamList As List(Of Integer)

    ''' <summary>
    ''' Filters the in-memory Types table with a DataTable.Select expression built from the text
    ''' passed in; for example, CatID "5" gives "CatID=5". The text must therefore be a value the
    ''' expression syntax accepts for that column. No match gives an empty array.
    ''' </summary>
    Public Function GetTypesForCategory(CatID As String) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.TypesRow()
        Dim mytypes = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Types.Select("CatID=" & CatID)
        Return mytypes
    End Function

    ''' <summary>
    ''' Same pattern over the Material rows, filtered by TypeID.
    ''' </summary>
    Public Function GetMaterialsForType(TypeID As String) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.MaterialRow()
        Dim mytypes = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Material.Select("TypeID = " & TypeID)
        Return mytypes
    End Function

    ''' <summary>
    ''' Returns the ETest rows recorded for one material, filtered by MaterialType_ID.
    ''' </summary>
    Public Function GetTestsForMaterials(MaterialID As String) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ETestRow()
        Dim mytypes = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.ETest.Select("MaterialType_ID = " & MaterialID)
        Return mytypes
    End Function

    ''' <summary>
    ''' Returns the Contaminant rows of one test, filtered by ETest_ID.
    ''' </summary>
    Public Function GetContamsForTest(TestID As String) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow()
        Dim mytypes = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant.Select("ETest_ID = " & TestID)
        Return mytypes
    End Function

    ''' <summary>
    ''' Takes a Property_ID, not a Contam_ID, so callers pass the contaminant row's Property_ID.
    ''' </summary>
    Public Function GetPropertyRowForContam(PropertyID As Integer) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.PropertyRow
        Dim myProperty = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB._Property.FindByProperty_ID(PropertyID)
        Return myProperty
    End Function

    ''' <summary>
    ''' Select with no filter returns every loaded category row.
    ''' </summary>
    Public Function GetAllCategories() As EPA_Sources_of_Indoor_Air_EmissionsDataSet.CategoryRow()
        Dim mytypes = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Category.Select()
        Return mytypes
    End Function

    ''' <summary>
    ''' This key lookup and the ones below read only the in-memory tables.
    ''' </summary>
    Public Function GetTypeByID(ID As Integer) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.TypesRow
        Dim mytype = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Types.FindByTypeID(ID)
        Return mytype
    End Function

    Public Function GetMaterialByID(ID As Integer) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.MaterialRow
        Dim mytype = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Material.FindByMaterialType_ID(ID)
        Return mytype
    End Function

    Public Function GetTestByID(ID As Integer) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ETestRow
        Dim mytype = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.ETest.FindByETest_ID(ID)
        Return mytype
    End Function

    Public Function GetContamByID(ID As Integer) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow
        Dim mytype = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant.FindByContam_ID(ID)
        Return mytype
    End Function
    Public Function GetCategoryByID(ID As Integer) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.CategoryRow
        Dim mytype = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Category.FindByCategoryID(ID)
        Return mytype
    End Function
    Public Function GetPropertyByID(ID As Integer) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.PropertyRow
        Dim mytype = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB._Property.FindByProperty_ID(ID)
        Return mytype
    End Function
    Public Function GetEquationByID(ID As Integer) As EPA_Sources_of_Indoor_Air_EmissionsDataSet.EquationRow
        Dim mytype = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Equation.FindByEquation_ID(ID)
        Return mytype
    End Function

    ''' <summary>
    ''' Takes contaminant IDs, such as the list SearchIaqDB returns, and walks each one up the chain
    ''' from Contaminant to ETest to Material to Types to category ID. Each level's IDs are
    ''' collected once, in first-seen order. Example: contaminants 7 and 9, both in test 2 on
    ''' material 4 of type 1 in category 3, give tests {2}, materials {4}, types {1} and categories
    ''' {3}.
    ''' </summary>
    Public Sub FillSearchLists(IDs As List(Of Integer))
        If Not bolIsInitialized Then
            Return
        End If

        ' Keeps the caller's list itself, not a copy, so later changes to that list show through
        ' SearchContamList.
        SearchContamList = IDs
        SearchTypeList = New List(Of Integer)
        SearchCategoryList = New List(Of Integer)
        SearchMaterialList = New List(Of Integer)
        SearchTestList = New List(Of Integer)
        Dim myContamCon As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow
        Dim myTestCon As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ETestRow
        Dim myCondCon As EPA_Sources_of_Indoor_Air_EmissionsDataSet.MaterialRow
        Dim myTypeCon As EPA_Sources_of_Indoor_Air_EmissionsDataSet.TypesRow


        For Each ContamID As Integer In IDs
            myContamCon = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Contaminant.FindByContam_ID(ContamID)
            myTestCon = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.ETest.FindByETest_ID(myContamCon.ETest_ID)
            ' The Contains check keeps each ID once, in order of first appearance.
            If Not SearchTestList.Contains(myTestCon.ETest_ID) Then
                SearchTestList.Add(myTestCon.ETest_ID)
            End If
            myCondCon = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Material.FindByMaterialType_ID(myTestCon.MaterialType_ID)
            If Not SearchMaterialList.Contains(myCondCon.MaterialType_ID) Then
                SearchMaterialList.Add(myCondCon.MaterialType_ID)
            End If
            myTypeCon = EPA_Sources_of_Indoor_Air_EmissionsDataSetDB.Types.FindByTypeID(myCondCon.TypeID)
            If Not SearchTypeList.Contains(myTypeCon.TypeID) Then
                SearchTypeList.Add(myTypeCon.TypeID)
            End If
            ' The category ID comes straight from the type row; the Category table itself is not
            ' consulted.
            If Not SearchCategoryList.Contains(myTypeCon.CatID) Then
                SearchCategoryList.Add(myTypeCon.CatID)
            End If
        Next
    End Sub


End Class
