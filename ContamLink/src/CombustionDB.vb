''' <summary>
''' Loads every table of an emission-factor database from an OLE DB file into one in-memory typed
''' DataSet when the object is constructed, and answers most later lookups from that copy. Each
''' emission factor links to a test condition, a contaminant and an equation; each test links to an
''' appliance; each appliance links to a type and a facility; each type links to a category; and
''' each facility links to a reference. The object builders flatten one record and its linked
''' records into captioned key-value pairs, with section headers whose value is Nothing.
''' SearchCombustionDB and ContamsInTest query the file again, and FillSearchLists expands EF_IDs
''' into the IDs of their ancestor records. One connection, adapter and command are shared by every
''' query, so calls must not overlap.
''' </summary>
Public Class CombustionDB
    ''' <summary>
    ''' Fixed head of every search query: it inner-joins all six tables that an emission factor
    ''' reaches, so a WHERE clause appended by SearchCombustionDB can filter on a column of any of
    ''' them. Because the joins are inner, an emission factor that lacks any link in that chain
    ''' never appears in a search result. The string ends in a space so the clause can be appended
    ''' directly.
    ''' </summary>
    Private CombustionSelect As String = "SELECT     EF_ID FROM         ((((([Emission Factors] INNER JOIN [Contaminant Properties] ON [Emission Factors].Prop_ID = [Contaminant Properties].Prop_ID) INNER JOIN [Test Conditions] ON [Emission Factors].Testcond_ID = [Test Conditions].Testcond_ID) INNER JOIN Equation ON [Emission Factors].Equ_ID = Equation.Equ_ID) INNER JOIN [Appliance Specs] ON [Test Conditions].App_ID = [Appliance Specs].App_ID) INNER JOIN [Facility Specs] ON [Appliance Specs].Fac_ID = [Facility Specs].Fac_ID) INNER JOIN Reference ON [Facility Specs].[Reference ID] = Reference.Ref_ID "
    ''' <summary>
    ''' Set only as the last step of the constructor, after all nine Fill calls have succeeded; the
    ''' object builders and FillSearchLists check it before touching the DataSet.
    ''' </summary>
    Private bolIsInitialized As Boolean = False
    ''' <summary>
    ''' Never opened explicitly: DbDataAdapter.Fill opens a closed connection and closes it again
    ''' afterwards, so the connection stays closed between queries.
    ''' </summary>
    Friend WithEvents conCombustionDB As New System.Data.OleDb.OleDbConnection
    Private strDatabaseFilename As String
    ''' <summary>
    ''' In-memory copy of the database tables. The FindBy and Select lookups below read only from
    ''' here, so later changes to the file are not seen until a new instance is constructed.
    ''' </summary>
    Friend WithEvents dsCombustionDB As Combustion_Source_StrengthDataSet
    ''' <summary>
    ''' Shared adapter whose SelectCommand is comSelectCommand. Each query overwrites that command's
    ''' text and the adapter's TableMappings, then clears the mappings again.
    ''' </summary>
    Friend WithEvents daCombustionDB As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents comSelectCommand As System.Data.OleDb.OleDbCommand

    'Search results are maintained in these lists
    Public SearchCategoryList As List(Of Integer)
    ''' <summary>
    ''' These lists, together with the others in this group, stay Nothing until FillSearchLists
    ''' runs; each call replaces all five lists.
    ''' </summary>
    Public SearchTypeList As List(Of Integer)
    Public SearchApplianceList As List(Of Integer)
    Public SearchTestList As List(Of Integer)
    Public SearchEmFactorList As List(Of Integer)

#Region "Initialization"
    ''' <summary>
    ''' Builds the connection string from the file path, then fills the DataSet one table at a time.
    ''' For each table it sets the command text, maps the adapter's default source table name onto
    ''' the DataSet table, calls Fill, and clears the mapping. An exception from any Fill, such as a
    ''' missing file or a missing column, leaves the constructor unfinished, and no instance is
    ''' returned.
    ''' </summary>
    Public Sub New(ByVal DatabaseFilename As String)

        strDatabaseFilename = DatabaseFilename
        ' The path is appended as the data source with no quoting, so the provider receives it
        ' exactly as given.
        conCombustionDB.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strDatabaseFilename

        Me.dsCombustionDB = New Combustion_Source_StrengthDataSet
        Me.daCombustionDB = New System.Data.OleDb.OleDbDataAdapter
        Me.comSelectCommand = New System.Data.OleDb.OleDbCommand

        'fill data sets and establish table mappings
        Me.comSelectCommand.Connection = Me.conCombustionDB
        ' The command is attached once; every later Fill runs whatever CommandText was set last.
        Me.daCombustionDB.SelectCommand = Me.comSelectCommand

        'Category
        Me.comSelectCommand.CommandText = "SELECT Category, Cat_ID FROM Category"
        ' Fill names its single result set "Table" by default. This mapping sends that result set
        ' into the DataSet's "Category" table, and each column maps onto the column of the same
        ' name. Without the mapping, Fill would create a new table called "Table" instead of
        ' filling the typed one.
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Category", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Category", "Category"), New System.Data.Common.DataColumnMapping("Cat_ID", "Cat_ID")})})
        ' Fills the Category table from the query above, opening and closing the connection around
        ' the read.
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        ' Clearing is required before the next query: otherwise the leftover "Table" mapping would
        ' conflict with the mapping added for the next table, and that table's rows would not land
        ' where the typed lookups expect.
        Me.daCombustionDB.TableMappings.Clear()

        ' The column names in this query must match the DataSet's column names character for
        ' character, because the mapping below pairs them by name.
        Me.comSelectCommand.CommandText = "SELECT Fac_ID, Type_ID, Notes, Grate, [Wick Material], [Vent status], [Age of Apppliance], [Radiant Element], [Air Shutter], [Damper Control], [Burner Ports], [Burner Material], [Number Of Burners], [Max Fuel input rating (kJ/h)], [Wood Type], [Fuel Type], [Combustion Type], [Appliance Name], App_ID FROM [Appliance Specs]"
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Appliance Specs", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Fac_ID", "Fac_ID"), New System.Data.Common.DataColumnMapping("Type_ID", "Type_ID"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("Grate", "Grate"), New System.Data.Common.DataColumnMapping("Wick Material", "Wick Material"), New System.Data.Common.DataColumnMapping("Vent status", "Vent status"), New System.Data.Common.DataColumnMapping("Age of Apppliance", "Age of Apppliance"), New System.Data.Common.DataColumnMapping("Radiant Element", "Radiant Element"), New System.Data.Common.DataColumnMapping("Air Shutter", "Air Shutter"), New System.Data.Common.DataColumnMapping("Damper Control", "Damper Control"), New System.Data.Common.DataColumnMapping("Burner Ports", "Burner Ports"), New System.Data.Common.DataColumnMapping("Burner Material", "Burner Material"), New System.Data.Common.DataColumnMapping("Number Of Burners", "Number Of Burners"), New System.Data.Common.DataColumnMapping("Max Fuel input rating (kJ/h)", "Max Fuel input rating (kJ/h)"), New System.Data.Common.DataColumnMapping("Wood Type", "Wood Type"), New System.Data.Common.DataColumnMapping("Fuel Type", "Fuel Type"), New System.Data.Common.DataColumnMapping("Combustion Type", "Combustion Type"), New System.Data.Common.DataColumnMapping("Appliance Name", "Appliance Name"), New System.Data.Common.DataColumnMapping("App_ID", "App_ID")})})
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        Me.daCombustionDB.TableMappings.Clear()

        Me.comSelectCommand.CommandText = "SELECT Notes, [Effective Particle Density (g/cm^3)], [Molecular Weight], [Mean Particle Diameter (um)], Class, Name, Prop_ID FROM [Contaminant Properties]"
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Contaminant Properties", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("Effective Particle Density (g/cm^3)", "Effective Particle Density (g/cm^3)"), New System.Data.Common.DataColumnMapping("Molecular Weight", "Molecular Weight"), New System.Data.Common.DataColumnMapping("Mean Particle Diameter (um)", "Mean Particle Diameter (um)"), New System.Data.Common.DataColumnMapping("Class", "Class"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Prop_ID", "Prop_ID")})})
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        Me.daCombustionDB.TableMappings.Clear()

        ' The column list covers every column of the DataSet table, including the foreign keys
        ' Testcond_ID, Equ_ID and Prop_ID. The builders and FillSearchLists follow those keys to
        ' the linked rows.
        Me.comSelectCommand.CommandText = "SELECT [Cross Check Number], Testcond_ID, Equ_ID, Prop_ID, Notes, [Number of Replicates], [Number of Measurements], [Sample Volume (m^3)], [Sampling Rate (m^3/h)], [Sampling Period (h)], [Measurement Time (h)], [Below Detection Limit], [Units 5], [Coef 5 Value], [Units 4], [Coef 4 Value], [Units 3], [Coef 3 Value], [Units 2], [Coef 2 Value], [Units 1], [Coef 1 Value], GSD, [Geometric Mean], [Standard Deviation], [Mean Emission Factor Uncertainty], [Mean Emission Factor], [Median Emission Factor Uncertainty], [Median Emission Factor], [Min Emission Factor Uncertainty], [Min Emission Factor], [Max Emission Factor Uncertainty], [Max Emission Factor], Uncertainty, [Analytical Method], [Emission Factor Units], [PM Size Fraction], EF_ID FROM [Emission Factors]"
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Emission Factors", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Cross Check Number", "Cross Check Number"), New System.Data.Common.DataColumnMapping("Testcond_ID", "Testcond_ID"), New System.Data.Common.DataColumnMapping("Equ_ID", "Equ_ID"), New System.Data.Common.DataColumnMapping("Prop_ID", "Prop_ID"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("Number of Replicates", "Number of Replicates"), New System.Data.Common.DataColumnMapping("Number of Measurements", "Number of Measurements"), New System.Data.Common.DataColumnMapping("Sample Volume (m^3)", "Sample Volume (m^3)"), New System.Data.Common.DataColumnMapping("Sampling Rate (m^3/h)", "Sampling Rate (m^3/h)"), New System.Data.Common.DataColumnMapping("Sampling Period (h)", "Sampling Period (h)"), New System.Data.Common.DataColumnMapping("Measurement Time (h)", "Measurement Time (h)"), New System.Data.Common.DataColumnMapping("Below Detection Limit", "Below Detection Limit"), New System.Data.Common.DataColumnMapping("Units 5", "Units 5"), New System.Data.Common.DataColumnMapping("Coef 5 Value", "Coef 5 Value"), New System.Data.Common.DataColumnMapping("Units 4", "Units 4"), New System.Data.Common.DataColumnMapping("Coef 4 Value", "Coef 4 Value"), New System.Data.Common.DataColumnMapping("Units 3", "Units 3"), New System.Data.Common.DataColumnMapping("Coef 3 Value", "Coef 3 Value"), New System.Data.Common.DataColumnMapping("Units 2", "Units 2"), New System.Data.Common.DataColumnMapping("Coef 2 Value", "Coef 2 Value"), New System.Data.Common.DataColumnMapping("Units 1", "Units 1"), New System.Data.Common.DataColumnMapping("Coef 1 Value", "Coef 1 Value"), New System.Data.Common.DataColumnMapping("GSD", "GSD"), New System.Data.Common.DataColumnMapping("Geometric Mean", "Geometric Mean"), New System.Data.Common.DataColumnMapping("Standard Deviation", "Standard Deviation"), New System.Data.Common.DataColumnMapping("Mean Emission Factor Uncertainty", "Mean Emission Factor Uncertainty"), New System.Data.Common.DataColumnMapping("Mean Emission Factor", "Mean Emission Factor"), New System.Data.Common.DataColumnMapping("Median Emission Factor Uncertainty", "Median Emission Factor Uncertainty"), New System.Data.Common.DataColumnMapping("Median Emission Factor", "Median Emission Factor"), New System.Data.Common.DataColumnMapping("Min Emission Factor Uncertainty", "Min Emission Factor Uncertainty"), New System.Data.Common.DataColumnMapping("Min Emission Factor", "Min Emission Factor"), New System.Data.Common.DataColumnMapping("Max Emission Factor Uncertainty", "Max Emission Factor Uncertainty"), New System.Data.Common.DataColumnMapping("Max Emission Factor", "Max Emission Factor"), New System.Data.Common.DataColumnMapping("Uncertainty", "Uncertainty"), New System.Data.Common.DataColumnMapping("Analytical Method", "Analytical Method"), New System.Data.Common.DataColumnMapping("Emission Factor Units", "Emission Factor Units"), New System.Data.Common.DataColumnMapping("PM Size Fraction", "PM Size Fraction"), New System.Data.Common.DataColumnMapping("EF_ID", "EF_ID")})})
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        Me.daCombustionDB.TableMappings.Clear()

        Me.comSelectCommand.CommandText = "SELECT Notes, [Coef 5], [Coef 4], [Coef 3], [Coef 2], [Coef 1], [Number of Coefficents], Equation, Description, Name, Equ_ID FROM Equation"
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Equation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("Coef 5", "Coef 5"), New System.Data.Common.DataColumnMapping("Coef 4", "Coef 4"), New System.Data.Common.DataColumnMapping("Coef 3", "Coef 3"), New System.Data.Common.DataColumnMapping("Coef 2", "Coef 2"), New System.Data.Common.DataColumnMapping("Coef 1", "Coef 1"), New System.Data.Common.DataColumnMapping("Number of Coefficents", "Number of Coefficents"), New System.Data.Common.DataColumnMapping("Equation", "Equation"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Equ_ID", "Equ_ID")})})
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        Me.daCombustionDB.TableMappings.Clear()

        Me.comSelectCommand.CommandText = "SELECT [Reference ID], Notes, [Sampling Locations], [Type of Air Cleaning devices], [Type of Mixing Fans], [Area/Volume ratio (1/m)], [Floor Area (m^2)], [Volume (m^3)], [Types of Surfaces], [Internal Surface Area (m^2)], Altitude, [Facility Pressure], [Facility Airflow Rate (m^3/h)], [Air Supply], [Facility Construction Material], Type, [Test Facility Name], Fac_ID FROM [Facility Specs]"
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Facility Specs", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Reference ID", "Reference ID"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("Sampling Locations", "Sampling Locations"), New System.Data.Common.DataColumnMapping("Type of Air Cleaning devices", "Type of Air Cleaning devices"), New System.Data.Common.DataColumnMapping("Type of Mixing Fans", "Type of Mixing Fans"), New System.Data.Common.DataColumnMapping("Area/Volume ratio (1/m)", "Area/Volume ratio (1/m)"), New System.Data.Common.DataColumnMapping("Floor Area (m^2)", "Floor Area (m^2)"), New System.Data.Common.DataColumnMapping("Volume (m^3)", "Volume (m^3)"), New System.Data.Common.DataColumnMapping("Types of Surfaces", "Types of Surfaces"), New System.Data.Common.DataColumnMapping("Internal Surface Area (m^2)", "Internal Surface Area (m^2)"), New System.Data.Common.DataColumnMapping("Altitude", "Altitude"), New System.Data.Common.DataColumnMapping("Facility Pressure", "Facility Pressure"), New System.Data.Common.DataColumnMapping("Facility Airflow Rate (m^3/h)", "Facility Airflow Rate (m^3/h)"), New System.Data.Common.DataColumnMapping("Air Supply", "Air Supply"), New System.Data.Common.DataColumnMapping("Facility Construction Material", "Facility Construction Material"), New System.Data.Common.DataColumnMapping("Type", "Type"), New System.Data.Common.DataColumnMapping("Test Facility Name", "Test Facility Name"), New System.Data.Common.DataColumnMapping("Fac_ID", "Fac_ID")})})
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        Me.daCombustionDB.TableMappings.Clear()

        Me.comSelectCommand.CommandText = "SELECT [Complete Citation], [Reference Abbreviation], [Degree of Reference], [Journal Name], [Publication Year], Authors, Ref_ID FROM Reference"
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Reference", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Complete Citation", "Complete Citation"), New System.Data.Common.DataColumnMapping("Reference Abbreviation", "Reference Abbreviation"), New System.Data.Common.DataColumnMapping("Degree of Reference", "Degree of Reference"), New System.Data.Common.DataColumnMapping("Journal Name", "Journal Name"), New System.Data.Common.DataColumnMapping("Publication Year", "Publication Year"), New System.Data.Common.DataColumnMapping("Authors", "Authors"), New System.Data.Common.DataColumnMapping("Ref_ID", "Ref_ID")})})
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        Me.daCombustionDB.TableMappings.Clear()

        ' The App_ID column loaded here is what FillSearchLists and GetTestsForAppliances follow
        ' from a test to its appliance.
        Me.comSelectCommand.CommandText = "SELECT [Cross Check Number], App_ID, Notes, [Type of Food], [Type of Cooking], [Cooking Utensil], [Background Concentration], [Mode of Candle Burning], [Wick Height], [Type of Candle], [Gas Line Pressure], [Wood Moisture], [Amount of Fuel Burned], [Fuel Consumption Rate (kJ/h)], [Wood Type], [Flame Color], [Primary Aeration Rate], [Burner Tune Status], [Burner Setting] , [Numberof Burners Operating], [Thermal Load], [Oxygen Consumption], [Flame/Box Temperature ( C)], [Exhaust Fan Status], [HVAC Fan Status], [Mixing Fan Status], [Number of Mixing Fan], [Mixing Time (h)], [Air Speed (m/s)], [Air Change Rate Uncertainty (+/- 1/h)], [Air Change Rate (1/h)], [Airflow Rate (m^3/h)], [Relative Humidity Uncertainty (+/- %)], [Relative Humidity (%)], [Indoor Temperature Uncertainty (+/- C)], [Indoor Temperature ( C)], [Duration Subperiods], [Duration (h)], [Number of Units Tested], [Test Conditons Name], Testcond_ID FROM [Test Conditions]"
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Test Conditions", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Cross Check Number", "Cross Check Number"), New System.Data.Common.DataColumnMapping("App_ID", "App_ID"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("Type of Food", "Type of Food"), New System.Data.Common.DataColumnMapping("Type of Cooking", "Type of Cooking"), New System.Data.Common.DataColumnMapping("Cooking Utensil", "Cooking Utensil"), New System.Data.Common.DataColumnMapping("Background Concentration", "Background Concentration"), New System.Data.Common.DataColumnMapping("Mode of Candle Burning", "Mode of Candle Burning"), New System.Data.Common.DataColumnMapping("Wick Height", "Wick Height"), New System.Data.Common.DataColumnMapping("Type of Candle", "Type of Candle"), New System.Data.Common.DataColumnMapping("Gas Line Pressure", "Gas Line Pressure"), New System.Data.Common.DataColumnMapping("Wood Moisture", "Wood Moisture"), New System.Data.Common.DataColumnMapping("Amount of Fuel Burned", "Amount of Fuel Burned"), New System.Data.Common.DataColumnMapping("Fuel Consumption Rate (kJ/h)", "Fuel Consumption Rate (kJ/h)"), New System.Data.Common.DataColumnMapping("Wood Type", "Wood Type"), New System.Data.Common.DataColumnMapping("Flame Color", "Flame Color"), New System.Data.Common.DataColumnMapping("Primary Aeration Rate", "Primary Aeration Rate"), New System.Data.Common.DataColumnMapping("Burner Tune Status", "Burner Tune Status"), New System.Data.Common.DataColumnMapping("Burner Setting", "Burner Setting"), New System.Data.Common.DataColumnMapping("Numberof Burners Operating", "Numberof Burners Operating"), New System.Data.Common.DataColumnMapping("Thermal Load", "Thermal Load"), New System.Data.Common.DataColumnMapping("Oxygen Consumption", "Oxygen Consumption"), New System.Data.Common.DataColumnMapping("Flame/Box Temperature ( C)", "Flame/Box Temperature ( C)"), New System.Data.Common.DataColumnMapping("Exhaust Fan Status", "Exhaust Fan Status"), New System.Data.Common.DataColumnMapping("HVAC Fan Status", "HVAC Fan Status"), New System.Data.Common.DataColumnMapping("Mixing Fan Status", "Mixing Fan Status"), New System.Data.Common.DataColumnMapping("Number of Mixing Fan", "Number of Mixing Fan"), New System.Data.Common.DataColumnMapping("Mixing Time (h)", "Mixing Time (h)"), New System.Data.Common.DataColumnMapping("Air Speed (m/s)", "Air Speed (m/s)"), New System.Data.Common.DataColumnMapping("Air Change Rate Uncertainty (+/- 1/h)", "Air Change Rate Uncertainty (+/- 1/h)"), New System.Data.Common.DataColumnMapping("Air Change Rate (1/h)", "Air Change Rate (1/h)"), New System.Data.Common.DataColumnMapping("Airflow Rate (m^3/h)", "Airflow Rate (m^3/h)"), New System.Data.Common.DataColumnMapping("Relative Humidity Uncertainty (+/- %)", "Relative Humidity Uncertainty (+/- %)"), New System.Data.Common.DataColumnMapping("Relative Humidity (%)", "Relative Humidity (%)"), New System.Data.Common.DataColumnMapping("Indoor Temperature Uncertainty (+/- C)", "Indoor Temperature Uncertainty (+/- C)"), New System.Data.Common.DataColumnMapping("Indoor Temperature ( C)", "Indoor Temperature ( C)"), New System.Data.Common.DataColumnMapping("Duration Subperiods", "Duration Subperiods"), New System.Data.Common.DataColumnMapping("Duration (h)", "Duration (h)"), New System.Data.Common.DataColumnMapping("Number of Units Tested", "Number of Units Tested"), New System.Data.Common.DataColumnMapping("Test Conditons Name", "Test Conditons Name"), New System.Data.Common.DataColumnMapping("Testcond_ID", "Testcond_ID")})})
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        Me.daCombustionDB.TableMappings.Clear()

        ' Type links appliances (through Type_ID) to categories (through Cat_ID). Without this
        ' table, FillSearchLists could not climb from an appliance to its category.
        Me.comSelectCommand.CommandText = "SELECT Cat_ID, Type, Type_ID FROM Type"
        Me.daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Type", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Cat_ID", "Cat_ID"), New System.Data.Common.DataColumnMapping("Type", "Type"), New System.Data.Common.DataColumnMapping("Type_ID", "Type_ID")})})
        Me.daCombustionDB.Fill(Me.dsCombustionDB)
        Me.daCombustionDB.TableMappings.Clear()

        ' Reached only when every Fill above has succeeded.
        bolIsInitialized = True
    End Sub
#End Region

#Region "Data Collection Routines"
    ''' <summary>
    ''' Returns three sections in order: the appliance with key intID, its facility, and that
    ''' facility's reference. Each section starts with a header pair whose value is Nothing and is
    ''' followed by one pair per column, caption to text, in the DataTable's column order. Columns
    ''' holding IDs are left out. Returns Nothing when the flag is unset. intID must exist in
    ''' Appliance Specs, and its linked facility and reference must exist too, because each row
    ''' found is dereferenced without a check.
    ''' </summary>
    Public Function SpecsObject(ByVal intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        ' A single exclusion list is reused for all three sections and cleared between them,
        ' because each table has different key columns to hide.
        Dim Excludes As New List(Of String)

        If bolIsInitialized = False Then
            'Do nothing - there's no database file selected
            Return Nothing
        End If

        Dim AppSpecsRow As Combustion_Source_StrengthDataSet.Appliance_SpecsRow
        ' The chain starts here: App_ID gives the appliance row, its Fac_ID gives the facility,
        ' and the facility's Reference ID gives the reference.
        AppSpecsRow = dsCombustionDB.Appliance_Specs.FindByApp_ID(intID)

        Dim FacSpecsRow As Combustion_Source_StrengthDataSet.Facility_SpecsRow
        FacSpecsRow = dsCombustionDB.Facility_Specs.FindByFac_ID(AppSpecsRow.Fac_ID)

        Dim ReferenceRow As Combustion_Source_StrengthDataSet.ReferenceRow
        ReferenceRow = dsCombustionDB.Reference.FindByRef_ID(FacSpecsRow.Reference_ID)

        Dim ReturnData As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        ' Header entry marking the start of the appliance section; callers can tell headers apart
        ' from data because the value is Nothing.
        ReturnData.Add(New KeyValuePair(Of String, String)("Appliance Specs", Nothing))
        ' Hides the appliance's own key and its two foreign keys, which are internal IDs rather
        ' than specification data.
        Excludes.Add("App_ID")
        Excludes.Add("Type_ID")
        Excludes.Add("Fac_ID")

        Dim AppCol As DataColumn
        ' Walks the DataTable's own column collection, so any column added to the typed table
        ' appears in the output automatically unless it is excluded.
        For Each AppCol In dsCombustionDB.Appliance_Specs.Columns
            If Not Excludes.Contains(AppCol.ColumnName) Then
                Dim value As String
                If AppSpecsRow(AppCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = AppSpecsRow(AppCol.ColumnName).ToString
                End If
                ' Uses the column Caption as the key, not the column name, so the displayed label
                ' follows whatever caption the typed table defines.
                ReturnData.Add(New KeyValuePair(Of String, String)(AppCol.Caption, value))
            End If
        Next

        ' Must be cleared here, otherwise the appliance exclusions would also hide columns of the
        ' same name in the facility and reference sections.
        Excludes.Clear()

        ReturnData.Add(New KeyValuePair(Of String, String)("Facility Specs", Nothing))
        Excludes.Add("Fac_ID")
        ' "Reference ID" is the facility's link to the reference section that follows, so showing
        ' it here would only repeat an internal ID.
        Excludes.Add("Reference ID")

        Dim FacCol As DataColumn
        For Each FacCol In dsCombustionDB.Facility_Specs.Columns
            If Not Excludes.Contains(FacCol.ColumnName) Then
                Dim value As String
                If FacSpecsRow(FacCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = FacSpecsRow(FacCol.ColumnName).ToString
                End If
                ReturnData.Add(New KeyValuePair(Of String, String)(FacCol.Caption, value))
            End If
        Next

        Excludes.Clear()
        ' Third section, built from the reference row reached through the facility's Reference_ID.
        ReturnData.Add(New KeyValuePair(Of String, String)("Reference", Nothing))

        Excludes.Add("Ref_ID")

        Dim RefCol As DataColumn
        For Each RefCol In dsCombustionDB.Reference.Columns
            If Not Excludes.Contains(RefCol.ColumnName) Then
                Dim value As String
                If ReferenceRow(RefCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = ReferenceRow(RefCol.ColumnName).ToString
                End If
                ReturnData.Add(New KeyValuePair(Of String, String)(RefCol.Caption, value))
            End If
        Next

        ' For example, an appliance table with 19 columns contributes 1 header plus 16 data pairs,
        ' since three of its columns are excluded.
        Return ReturnData

    End Function

    ''' <summary>
    ''' Builds a single "Test Conditons" section for the test with key intID. Its own key and its
    ''' App_ID link are hidden, and every other column becomes a caption-to-text pair. Returns
    ''' Nothing when the flag is unset. intID must exist, because the found row is read without a
    ''' check.
    ''' </summary>
    Friend Function TestObject(ByVal intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        Dim Excludes As New List(Of String)

        If bolIsInitialized = False Then
            'Do nothing - there's no database file selected
            Return Nothing
        End If

        Dim TestCondRow As Combustion_Source_StrengthDataSet.Test_ConditionsRow
        ' The row is looked up by primary key in the in-memory table, not read from the file.
        TestCondRow = dsCombustionDB.Test_Conditions.FindByTestcond_ID(intID)

        Dim ReturnData As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        ReturnData.Add(New KeyValuePair(Of String, String)("Test Conditons", Nothing))
        Excludes.Add("Testcond_ID")
        Excludes.Add("App_ID")

        Dim TestCol As DataColumn
        For Each TestCol In dsCombustionDB.Test_Conditions.Columns
            If Not Excludes.Contains(TestCol.ColumnName) Then
                Dim value As String
                If TestCondRow(TestCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = TestCondRow(TestCol.ColumnName).ToString
                End If
                ReturnData.Add(New KeyValuePair(Of String, String)(TestCol.Caption, value))
            End If
        Next

        Return ReturnData
    End Function

    ''' <summary>
    ''' Builds three sections for the emission factor with key intID: its contaminant (through
    ''' Prop_ID), the factor's own columns, and its equation (through Equ_ID). The contaminant
    ''' section comes first, even though the factor's row is the one looked up. Returns Nothing when
    ''' the flag is unset. The factor, contaminant and equation rows must all exist.
    ''' </summary>
    Friend Function EFactorObject(ByVal intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        Dim Excludes As New List(Of String)

        If bolIsInitialized = False Then
            'Do nothing - there's no database file selected
            Return Nothing
        End If

        Dim EmFactorRow As Combustion_Source_StrengthDataSet.Emission_FactorsRow
        ' This row supplies both foreign keys used just below, so it must be found before the
        ' contaminant and equation lookups.
        EmFactorRow = dsCombustionDB.Emission_Factors.FindByEF_ID(intID)

        Dim ContamRow As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow
        ContamRow = dsCombustionDB.Contaminant_Properties.FindByProp_ID(EmFactorRow.Prop_ID)

        Dim EquationRow As Combustion_Source_StrengthDataSet.EquationRow
        EquationRow = dsCombustionDB.Equation.FindByEqu_ID(EmFactorRow.Equ_ID)

        Dim ReturnData As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        ' The first section comes from the contaminant row, not from the emission factor row
        ' itself.
        ReturnData.Add(New KeyValuePair(Of String, String)("Contaminant Properties", Nothing))
        Excludes.Add("Prop_ID")

        Dim ContamCol As DataColumn
        For Each ContamCol In dsCombustionDB.Contaminant_Properties.Columns
            If Not Excludes.Contains(ContamCol.ColumnName) Then
                Dim value As String
                If ContamRow(ContamCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = ContamRow(ContamCol.ColumnName).ToString
                End If
                ReturnData.Add(New KeyValuePair(Of String, String)(ContamCol.Caption, value))
            End If
        Next

        Excludes.Clear()

        ReturnData.Add(New KeyValuePair(Of String, String)("Emission Factor", Nothing))
        ' Hides the factor's own key along with the three foreign keys listed after the existing
        ' comment; with 38 loaded columns, this section yields 34 data pairs.
        Excludes.Add("EF_ID")
        'Most excluded because referenced data is displayed elsewhere
        Excludes.Add("Prop_ID")
        Excludes.Add("Equ_ID")
        Excludes.Add("Testcond_ID")

        Dim EfCol As DataColumn
        For Each EfCol In dsCombustionDB.Emission_Factors.Columns
            If Not Excludes.Contains(EfCol.ColumnName) Then
                Dim value As String
                If EmFactorRow(EfCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = EmFactorRow(EfCol.ColumnName).ToString
                End If
                ReturnData.Add(New KeyValuePair(Of String, String)(EfCol.Caption, value))
            End If
        Next

        ' Cleared so that only Equ_ID is hidden in the equation section; otherwise the factor's
        ' exclusions would carry over.
        Excludes.Clear()
        ReturnData.Add(New KeyValuePair(Of String, String)("Equation", Nothing))

        Excludes.Add("Equ_ID")

        Dim EquationCol As DataColumn
        For Each EquationCol In dsCombustionDB.Equation.Columns
            If Not Excludes.Contains(EquationCol.ColumnName) Then
                Dim value As String
                If EquationRow(EquationCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = EquationRow(EquationCol.ColumnName).ToString
                End If
                ReturnData.Add(New KeyValuePair(Of String, String)(EquationCol.Caption, value))
            End If
        Next

        Return ReturnData
    End Function


    ''' <summary>
    ''' Returns only the contaminant section of EFactorObject: the emission factor with key intID is
    ''' looked up just to reach its Prop_ID. Returns Nothing when the flag is unset. Both rows must
    ''' exist.
    ''' </summary>
    Friend Function ContamOnlyObject(ByVal intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        Dim Excludes As New List(Of String)

        If bolIsInitialized = False Then
            'Do nothing - there's no database file selected
            Return Nothing
        End If

        'Get contaminant  info
        Dim EmFactorRow As Combustion_Source_StrengthDataSet.Emission_FactorsRow
        EmFactorRow = dsCombustionDB.Emission_Factors.FindByEF_ID(intID)

        Dim ContamRow As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow
        ' The contaminant is reached through the emission factor, so intID here is an EF_ID, not a
        ' Prop_ID.
        ContamRow = dsCombustionDB.Contaminant_Properties.FindByProp_ID(EmFactorRow.Prop_ID)

        'Fill ReturnData

        Dim ReturnData As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        ReturnData.Add(New KeyValuePair(Of String, String)("Contaminant Properties", Nothing))
        Excludes.Add("Prop_ID")

        Dim ContamCol As DataColumn
        For Each ContamCol In dsCombustionDB.Contaminant_Properties.Columns
            If Not Excludes.Contains(ContamCol.ColumnName) Then
                Dim value As String
                If ContamRow(ContamCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = ContamRow(ContamCol.ColumnName).ToString
                End If
                ReturnData.Add(New KeyValuePair(Of String, String)(ContamCol.Caption, value))
            End If
        Next

        ' The list holds one header plus one pair for each contaminant column except Prop_ID.
        Return ReturnData

    End Function

    ''' <summary>
    ''' Returns only the equation section of EFactorObject. The emission factor with key intID is
    ''' looked up just to reach its Equ_ID, so intID is an EF_ID. Returns Nothing when the flag is
    ''' unset. Both rows must exist.
    ''' </summary>
    Friend Function ModelObject(ByVal intID As Integer) As System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))
        Dim Excludes As New List(Of String)

        If bolIsInitialized = False Then
            'Do nothing - there's no database file selected
            Return Nothing
        End If

        'Get equation info
        Dim EmFactorRow As Combustion_Source_StrengthDataSet.Emission_FactorsRow
        EmFactorRow = dsCombustionDB.Emission_Factors.FindByEF_ID(intID)

        Dim EquationRow As Combustion_Source_StrengthDataSet.EquationRow
        ' Several emission factors can share one Equ_ID; each of them then yields the same
        ' section.
        EquationRow = dsCombustionDB.Equation.FindByEqu_ID(EmFactorRow.Equ_ID)

        'Fill ReturnData

        Dim ReturnData As New System.Collections.ObjectModel.ObservableCollection(Of System.Collections.Generic.KeyValuePair(Of String, String))

        ReturnData.Add(New KeyValuePair(Of String, String)("Equation", Nothing))
        Excludes.Add("Equ_ID")

        Dim EquationCol As DataColumn
        For Each EquationCol In dsCombustionDB.Equation.Columns
            If Not Excludes.Contains(EquationCol.ColumnName) Then
                Dim value As String
                If EquationRow(EquationCol.ColumnName) Is Nothing Then
                    value = ""
                Else
                    value = EquationRow(EquationCol.ColumnName).ToString
                End If
                ReturnData.Add(New KeyValuePair(Of String, String)(EquationCol.Caption, value))
            End If
        Next

        ' The list holds one header plus one pair for each equation column except Equ_ID.
        Return ReturnData

    End Function

#End Region

#Region "Database Queries"

    ''' <summary>
    ''' Runs CombustionSelect with WhereClause appended directly, so the clause must be empty or a
    ''' complete SQL condition beginning with WHERE and written in terms of the joined tables.
    ''' Returns the EF_ID of every joined row, in the order the provider returns them. An emission
    ''' factor can appear more than once only if the joins multiply its rows.
    ''' </summary>
    Friend Function SearchCombustionDB(ByVal WhereClause As String) As List(Of Integer)
        Dim ReturnList As New List(Of Integer)

        ' Overwrites the shared command text; the next Fill on this adapter will run this query.
        comSelectCommand.CommandText = CombustionSelect & WhereClause '<-- only used to gather the EF_IDs

        ' Routes the result into the scratch table "Emission Factors1" rather than "Emission
        ' Factors", so the search never adds to or changes the loaded emission factor rows.
        daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Emission Factors1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EF_ID", "EF_ID")})})

        Try
            ' Fill adds rows to the scratch table, which the Finally block below leaves empty
            ' after every call, so the list holds only this search's hits.
            daCombustionDB.Fill(dsCombustionDB)
            For Each EFRow As Combustion_Source_StrengthDataSet.Emission_Factors1Row In dsCombustionDB.Emission_Factors1
                ReturnList.Add(EFRow.EF_ID)
            Next
        Finally
            ' Runs even when Fill throws, for example on a malformed WhereClause. That way neither
            ' the mapping nor stale scratch rows survive into later queries that reuse the
            ' adapter.
            daCombustionDB.TableMappings.Clear()
            dsCombustionDB.Emission_Factors1.Clear()
        End Try

        Return ReturnList

    End Function

    ''' <summary>
    ''' Lists every emission factor recorded for the test with key intID, as ContamResult objects
    ''' built from the contaminant's Name and the EF_ID converted to text. The query runs against
    ''' the file, joining Emission Factors to Contaminant Properties and Test Conditions. Returns
    ''' Nothing when the flag is unset, and an empty list when the test has no factors.
    ''' </summary>
    Friend Function ContamsInTest(ByVal intID As Integer) As List(Of ContamResult)
        If bolIsInitialized = False Then
            'Do nothing - there's no database file selected
            Return Nothing
        End If

        Dim ReturnList As New List(Of ContamResult)
        Dim selConText = "SELECT     [Emission Factors].EF_ID, [Contaminant Properties].Name FROM         (([Emission Factors] INNER JOIN [Contaminant Properties] ON [Emission Factors].Prop_ID = [Contaminant Properties].Prop_ID) INNER JOIN [Test Conditions] ON [Emission Factors].Testcond_ID = [Test Conditions].Testcond_ID) WHERE [Test Conditions].Testcond_ID = "
        ' intID is an Integer, so its ToString produces only digits and an optional minus sign,
        ' which completes the WHERE clause as a numeric comparison.
        comSelectCommand.CommandText = selConText & intID.ToString

        ' Maps both selected columns into the same scratch table that SearchCombustionDB uses, so
        ' the two methods must not run at the same time.
        daCombustionDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Emission Factors1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EF_ID", "EF_ID"), New System.Data.Common.DataColumnMapping("Name", "Name")})})

        daCombustionDB.Fill(dsCombustionDB)
        For Each EFRow As Combustion_Source_StrengthDataSet.Emission_Factors1Row In dsCombustionDB.Emission_Factors1
            ReturnList.Add(New ContamResult(EFRow.Name, EFRow.EF_ID.ToString))
        Next

        ' Clears the mapping and the scratch rows so that the next query on the shared adapter
        ' starts clean.
        daCombustionDB.TableMappings.Clear()
        dsCombustionDB.Emission_Factors1.Clear()

        Return ReturnList

    End Function

    ''' <summary>
    ''' Reads the test's name from the in-memory table. Unlike the builders, this method does not
    ''' check the initialization flag, and intID must exist in Test Conditions.
    ''' </summary>
    Friend Function GetTestName(ByVal intID As Integer) As String
        Dim TestRow As Combustion_Source_StrengthDataSet.Test_ConditionsRow
        TestRow = dsCombustionDB.Test_Conditions.FindByTestcond_ID(intID)
        Dim ReturnString As String
        ReturnString = TestRow.Test_Conditons_Name
        Return ReturnString
    End Function

    ''' <summary>
    ''' Filters the in-memory Type table with a DataTable.Select expression built by concatenation.
    ''' For example, CatID "3" gives "Cat_ID=3" and returns every type in category 3. An empty
    ''' result is returned as a zero-length array.
    ''' </summary>
    Public Function GetTypesForCategory(ByVal CatID As String) As Combustion_Source_StrengthDataSet.TypeRow()
        Dim CurrentRows As Combustion_Source_StrengthDataSet.TypeRow() = dsCombustionDB.Type.Select("Cat_ID=" & CatID)
        Return CurrentRows
    End Function

    Public Function GetAppliancesForType(ByVal TypeID As String) As Combustion_Source_StrengthDataSet.Appliance_SpecsRow()
        ' Same pattern one level down: TypeID "7" gives the expression "Type_ID = 7" over the
        ' appliance rows.
        Dim CurrentRows As Combustion_Source_StrengthDataSet.Appliance_SpecsRow() = dsCombustionDB.Appliance_Specs.Select("Type_ID = " & TypeID)
        Return CurrentRows
    End Function

    Public Function GetTestsForAppliances(ByVal ApplianceID As String) As Combustion_Source_StrengthDataSet.Test_ConditionsRow()
        ' Returns every test whose App_ID equals ApplianceID, read from the in-memory table.
        Dim CurrentRows As Combustion_Source_StrengthDataSet.Test_ConditionsRow() = dsCombustionDB.Test_Conditions.Select("App_ID = " & ApplianceID)
        Return CurrentRows
    End Function

    Public Function GetEmFactorForTest(ByVal TestID As String) As Combustion_Source_StrengthDataSet.Emission_FactorsRow()
        ' Returns every emission factor recorded for the given test; the text is inserted as a
        ' numeric value in the filter expression.
        Dim CurrentRows As Combustion_Source_StrengthDataSet.Emission_FactorsRow() = dsCombustionDB.Emission_Factors.Select("Testcond_ID = " & TestID)
        Return CurrentRows
    End Function

    Public Function GetContamRowForEmFactor(ByVal PropID As Integer) As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow
        ' Despite the method name, the argument is the contaminant's Prop_ID. The result is
        ' Nothing when no row has that key.
        Dim CurrentRow As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow = dsCombustionDB.Contaminant_Properties.FindByProp_ID(PropID)
        Return CurrentRow
    End Function

    Public Function GetAllCategories() As Combustion_Source_StrengthDataSet.CategoryRow()
        ' Select with no filter returns all category rows as an array.
        Dim CurrentRows As Combustion_Source_StrengthDataSet.CategoryRow() = dsCombustionDB.Category.Select()
        Return CurrentRows
    End Function

    ''' <summary>
    ''' This and the following ById methods are primary-key lookups on the in-memory tables; each
    ''' returns Nothing when no row has the given key, and none of them checks the initialization
    ''' flag.
    ''' </summary>
    Public Function GetTypeByID(ByVal ID As Integer) As Combustion_Source_StrengthDataSet.TypeRow
        Dim CurrentRow As Combustion_Source_StrengthDataSet.TypeRow = dsCombustionDB.Type.FindByType_ID(ID)
        Return CurrentRow
    End Function

    Public Function GetApplianceByID(ByVal ID As Integer) As Combustion_Source_StrengthDataSet.Appliance_SpecsRow
        Dim CurrentRow As Combustion_Source_StrengthDataSet.Appliance_SpecsRow = dsCombustionDB.Appliance_Specs.FindByApp_ID(ID)
        Return CurrentRow
    End Function

    Public Function GetTestByID(ByVal ID As Integer) As Combustion_Source_StrengthDataSet.Test_ConditionsRow
        Dim CurrentRow As Combustion_Source_StrengthDataSet.Test_ConditionsRow = dsCombustionDB.Test_Conditions.FindByTestcond_ID(ID)
        Return CurrentRow
    End Function

    Public Function GetEmFactorByID(ByVal ID As Integer) As Combustion_Source_StrengthDataSet.Emission_FactorsRow
        Dim CurrentRow As Combustion_Source_StrengthDataSet.Emission_FactorsRow = dsCombustionDB.Emission_Factors.FindByEF_ID(ID)
        Return CurrentRow
    End Function

    Public Function GetCategoryByID(ByVal ID As Integer) As Combustion_Source_StrengthDataSet.CategoryRow
        Dim CurrentRow As Combustion_Source_StrengthDataSet.CategoryRow = dsCombustionDB.Category.FindByCat_ID(ID)
        Return CurrentRow
    End Function

    Public Function GetContamByID(ByVal ID As Integer) As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow
        Dim CurrentRow As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow = dsCombustionDB.Contaminant_Properties.FindByProp_ID(ID)
        Return CurrentRow
    End Function

    ''' <summary>
    ''' Equations are looked up by Equ_ID, the key that each emission factor carries.
    ''' </summary>
    Public Function GetEquationByID(ByVal ID As Integer) As Combustion_Source_StrengthDataSet.EquationRow
        Dim CurrentRow As Combustion_Source_StrengthDataSet.EquationRow = dsCombustionDB.Equation.FindByEqu_ID(ID)
        Return CurrentRow
    End Function

    ''' <summary>
    ''' Takes the EF_IDs of a search, for example the result of SearchCombustionDB, and climbs from
    ''' each one through its test, appliance and type to its category. At each level the ID is
    ''' recorded once. For example, IDs {10, 11} that both belong to test 5 of appliance 2 give
    ''' SearchTestList {5} and SearchApplianceList {2}. Each linked row must exist, because none of
    ''' the lookups is checked.
    ''' </summary>
    Public Sub FillSearchLists(ByVal IDs As List(Of Integer))
        If Not bolIsInitialized Then
            'Do nothing if database isn't open
            Exit Sub
        End If

        ' Stores the caller's list object itself rather than a copy, so later changes the caller
        ' makes to IDs also show up in SearchEmFactorList.
        SearchEmFactorList = IDs
        ' New lists replace any previous search's results, so the ancestor sets never mix results
        ' from two searches.
        SearchTypeList = New List(Of Integer)
        SearchCategoryList = New List(Of Integer)
        SearchApplianceList = New List(Of Integer)
        SearchTestList = New List(Of Integer)

        For Each ID As Integer In IDs
            Dim CurrentEmFactorRow As Combustion_Source_StrengthDataSet.Emission_FactorsRow
            CurrentEmFactorRow = dsCombustionDB.Emission_Factors.FindByEF_ID(ID)

            Dim CurrentTestRow As Combustion_Source_StrengthDataSet.Test_ConditionsRow
            ' The test is found through the emission factor's Testcond_ID, and that same key is
            ' what gets recorded just below.
            CurrentTestRow = dsCombustionDB.Test_Conditions.FindByTestcond_ID(CurrentEmFactorRow.Testcond_ID)
            ' List.Contains is a linear scan, which keeps insertion order and removes duplicates
            ' at a cost that grows with the number of distinct IDs.
            If Not SearchTestList.Contains(CurrentTestRow.Testcond_ID) Then
                SearchTestList.Add(CurrentEmFactorRow.Testcond_ID)
            End If

            Dim CurrentApplianceRow As Combustion_Source_StrengthDataSet.Appliance_SpecsRow
            ' The appliance is reached through the test's App_ID; the appliance row's Type_ID then
            ' leads to the next level.
            CurrentApplianceRow = dsCombustionDB.Appliance_Specs.FindByApp_ID(CurrentTestRow.App_ID)
            If Not SearchApplianceList.Contains(CurrentApplianceRow.App_ID) Then
                SearchApplianceList.Add(CurrentApplianceRow.App_ID)
            End If

            Dim CurrentTypeRow As Combustion_Source_StrengthDataSet.TypeRow
            ' The type row supplies the Cat_ID used for the last step of the climb.
            CurrentTypeRow = dsCombustionDB.Type.FindByType_ID(CurrentApplianceRow.Type_ID)
            If Not SearchTypeList.Contains(CurrentTypeRow.Type_ID) Then
                SearchTypeList.Add(CurrentTypeRow.Type_ID)
            End If

            Dim CurrentCategoryRow As Combustion_Source_StrengthDataSet.CategoryRow
            ' The category is the top of the chain; after the loop, every category holding at
            ' least one hit is in SearchCategoryList.
            CurrentCategoryRow = dsCombustionDB.Category.FindByCat_ID(CurrentTypeRow.Cat_ID)
            If Not SearchCategoryList.Contains(CurrentCategoryRow.Cat_ID) Then
                SearchCategoryList.Add(CurrentCategoryRow.Cat_ID)
            End If

        Next
    End Sub

#End Region

End Class
