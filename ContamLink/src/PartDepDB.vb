''' <summary>
''' Loads five tables from an Access database file into a typed dataset when constructed, then
''' answers lookups from that in-memory copy. The constructor reuses one adapter and one command:
''' before each Fill it swaps the command text and the table mapping, so each result set lands in
''' its own named table. The ...Object functions turn a row, and for some a related parent row, into
''' ordered caption/value pairs, with a header pair whose value is Nothing starting each section.
''' SearchDPDB and ContamsinTest query the database directly into the scratch table Deposition
''' Parameter1 and empty it afterwards. FillSearchLists walks result IDs up to their test conditions
''' and facilities to fill the public search lists.
''' </summary>
Public Class PartDepDB
    ''' <summary>
    ''' Joins the four tables so that a WHERE clause appended by SearchDPDB can filter on columns of
    ''' any of them while still returning only deposition IDs; the trailing space keeps the appended
    ''' clause separate from "ReferenceID".
    ''' </summary>
    Private PdDbSelect As String = "SELECT     DepositionParameterID " & _
            "FROM         ((([Deposition Parameter] " & _
            "INNER JOIN Particle ON [Deposition Parameter].ParticleID = Particle.ParticleID) " & _
            "INNER JOIN [Test Conditions] ON [Deposition Parameter].TestCondID = [Test Conditions].TestCondID) " & _
            "INNER JOIN [Test Facility] ON [Test Conditions].TestFacilityID = [Test Facility].TestFacilityID) " & _
            "INNER JOIN Reference ON [Test Facility].ReferenceID = Reference.ReferenceID "
    ''' <summary>
    ''' Set to True only after all five Fill calls in the constructor finish; the lookup functions
    ''' that return collections check it first.
    ''' </summary>
    Private bolIsInitialized As Boolean = False
    ''' <summary>
    ''' Never opened explicitly here; the adapter's Fill opens a closed connection for the query and
    ''' closes it again afterwards.
    ''' </summary>
    Private WithEvents conPdDB As New OleDb.OleDbConnection()
    Private strDatabaseFilename As String
    ''' <summary>
    ''' Holds every loaded table for the life of this object; all later lookups except the two
    ''' database searches read only from here.
    ''' </summary>
    Private WithEvents dsPdDB As Particle_DepositionDataSet
    Private WithEvents daPdDB As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Shared by every query in this class, which overwrites its CommandText and the adapter's
    ''' mappings, so queries must run one at a time.
    ''' </summary>
    Private WithEvents comSelectCommand As OleDb.OleDbCommand

    Public Sub New(DatabaseFilename As String)
        strDatabaseFilename = DatabaseFilename
        ' The ACE OLE DB provider opens the Access file; the file name is appended to the
        ' connection string unchanged.
        Me.conPdDB.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source=" & strDatabaseFilename
        Me.dsPdDB = New Particle_DepositionDataSet

        'create data adapters that fill the dataset
        Me.daPdDB = New System.Data.OleDb.OleDbDataAdapter
        Me.comSelectCommand = New System.Data.OleDb.OleDbCommand
        Me.comSelectCommand.Connection = Me.conPdDB
        Me.daPdDB.SelectCommand = Me.comSelectCommand

        ' "Table" is the default source name the adapter gives the first result set; mapping it
        ' sends those rows into the dataset's Deposition Parameter table instead of a new table
        ' named Table.
        Me.daPdDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Deposition Parameter", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("DepositionParameterID", "DepositionParameterID"), New System.Data.Common.DataColumnMapping("TestCondID", "TestCondID"), New System.Data.Common.DataColumnMapping("ParticleID", "ParticleID"), New System.Data.Common.DataColumnMapping("Total Decay Rate (1/h)", "Total Decay Rate (1/h)"), New System.Data.Common.DataColumnMapping("Air Change Rate (1/h)", "Air Change Rate (1/h)"), New System.Data.Common.DataColumnMapping("DepositionVelocity (m/h)", "DepositionVelocity (m/h)"), New System.Data.Common.DataColumnMapping("Standard Deviation Velocity (m/h)", "Standard Deviation Velocity (m/h)"), New System.Data.Common.DataColumnMapping("DepositionRate (1/h)", "DepositionRate (1/h)"), New System.Data.Common.DataColumnMapping("Standard Deviation (1/h)", "Standard Deviation (1/h)"), New System.Data.Common.DataColumnMapping("Standard Error (1/h)", "Standard Error (1/h)"), New System.Data.Common.DataColumnMapping("Number of Experiments", "Number of Experiments"), New System.Data.Common.DataColumnMapping("Particle Analysis Method", "Particle Analysis Method"), New System.Data.Common.DataColumnMapping("Method of Determination of Deposition Parameters", "Method of Determination of Deposition Parameters"), New System.Data.Common.DataColumnMapping("maximum initial concentration (#/cm^3)", "maximum initial concentration (#/cm^3)"), New System.Data.Common.DataColumnMapping("Notes", "Notes")})})
        Me.comSelectCommand.CommandText = "SELECT [Air Change Rate (1/h)], DepositionParameterID, [DepositionRate (1/h)], [" & _
    "DepositionVelocity (m/h)], [maximum initial concentration (#/cm^3)], [Method of" & _
    " Determination of Deposition Parameters], Notes, [Number of Experiments], [Parti" & _
    "cle Analysis Method], ParticleID, [Standard Deviation (1/h)], [Standard Deviatio" & _
    "n Velocity (m/h)], [Standard Error (1/h)], TestCondID, [Total Decay Rate (1/h)] " & _
    "FROM [Deposition Parameter]"

        Me.daPdDB.Fill(Me.dsPdDB)
        ' Cleared so only one mapping for "Table" exists when the next mapping is added, which
        ' sends the next Fill into a different table.
        Me.daPdDB.TableMappings.Clear()

        ' Only the command text and the mapping both have to be in place before Fill; the order in
        ' which they are set does not matter.
        Me.comSelectCommand.CommandText = "SELECT [Mean Diameter (um)], [Mean Volume (um^3)], [Median Diameter (um)], [MedianVol (um^3)], Notes, ParticleID, [RangeMax (um)], [RangeMin (um)] FROM Particle"

        Me.daPdDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Particle", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ParticleID", "ParticleID"), New System.Data.Common.DataColumnMapping("Mean Diameter (um)", "Mean Diameter (um)"), New System.Data.Common.DataColumnMapping("Median Diameter (um)", "Median Diameter (um)"), New System.Data.Common.DataColumnMapping("RangeMin (um)", "RangeMin (um)"), New System.Data.Common.DataColumnMapping("RangeMax (um)", "RangeMax (um)"), New System.Data.Common.DataColumnMapping("Mean Volume (um^3)", "Mean Volume (um^3)"), New System.Data.Common.DataColumnMapping("MedianVol (um^3)", "MedianVol (um^3)"), New System.Data.Common.DataColumnMapping("Notes", "Notes")})})

        Me.daPdDB.Fill(Me.dsPdDB)

        Me.daPdDB.TableMappings.Clear()

        Me.daPdDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Reference", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ReferenceID", "ReferenceID"), New System.Data.Common.DataColumnMapping("Reference Title", "Reference Title"), New System.Data.Common.DataColumnMapping("Authors", "Authors"), New System.Data.Common.DataColumnMapping("Publication Year", "Publication Year"), New System.Data.Common.DataColumnMapping("Journal Name", "Journal Name"), New System.Data.Common.DataColumnMapping("Complete Citation", "Complete Citation")})})
        comSelectCommand.CommandText = "SELECT Authors, [Complete Citation], [Journal Name], [Publication Year], [Refer" & _
    "ence Title], ReferenceID FROM Reference"
        Me.daPdDB.Fill(Me.dsPdDB)

        Me.daPdDB.TableMappings.Clear()

        Me.daPdDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Test Conditions", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("TestCondID", "TestCondID"), New System.Data.Common.DataColumnMapping("TestFacilityID", "TestFacilityID"), New System.Data.Common.DataColumnMapping("Temperature ( C)", "Temperature ( C)"), New System.Data.Common.DataColumnMapping("RelativeHumidity (%)", "RelativeHumidity (%)"), New System.Data.Common.DataColumnMapping("AirChangeRates (1/h)", "AirChangeRates (1/h)"), New System.Data.Common.DataColumnMapping("AirSpeed (m/s)", "AirSpeed (m/s)"), New System.Data.Common.DataColumnMapping("MixingTime (h)", "MixingTime (h)"), New System.Data.Common.DataColumnMapping("Mixer Speed (rpm)", "Mixer Speed (rpm)"), New System.Data.Common.DataColumnMapping("Flow Rate", "Flow Rate"), New System.Data.Common.DataColumnMapping("HVACFanStatus", "HVACFanStatus"), New System.Data.Common.DataColumnMapping("AirCleaner", "AirCleaner"), New System.Data.Common.DataColumnMapping("FurnaceFilters", "FurnaceFilters"), New System.Data.Common.DataColumnMapping("GenerationMethod", "GenerationMethod"), New System.Data.Common.DataColumnMapping("Furnishings", "Furnishings"), New System.Data.Common.DataColumnMapping("Wall Texture", "Wall Texture"), New System.Data.Common.DataColumnMapping("Ceiling Texture", "Ceiling Texture"), New System.Data.Common.DataColumnMapping("Floor Type", "Floor Type"), New System.Data.Common.DataColumnMapping("Other Textures", "Other Textures"), New System.Data.Common.DataColumnMapping("Total Surface Area/Volume Ratio (1/m)", "Total Surface Area/Volume Ratio (1/m)"), New System.Data.Common.DataColumnMapping("Particle Shape", "Particle Shape"), New System.Data.Common.DataColumnMapping("ParticleComposition", "ParticleComposition"), New System.Data.Common.DataColumnMapping("Particles Neutralized", "Particles Neutralized"), New System.Data.Common.DataColumnMapping("Density (g/cm^3)", "Density (g/cm^3)"), New System.Data.Common.DataColumnMapping("Notes", "Notes")})})
        comSelectCommand.CommandText = "SELECT [AirChangeRates (1/h)], AirCleaner, [AirSpeed (m/s)], [Ceiling Texture], [" & _
    "Density (g/cm^3)], [Floor Type], [Flow Rate], FurnaceFilters, Furnishings, Genera" & _
    "tionMethod, HVACFanStatus, [Mixer Speed (rpm)], [MixingTime (h)], Notes, [Other " & _
    "Textures], [Particle Shape], ParticleComposition, [Particles Neutralized], [Rela" & _
    "tiveHumidity (%)], [Temperature ( C)], TestCondID, TestFacilityID, [Total Surfac" & _
    "e Area/Volume Ratio (1/m)], [Wall Texture] FROM [Test Conditions]"
        Me.daPdDB.Fill(Me.dsPdDB)

        Me.daPdDB.TableMappings.Clear()

        Me.daPdDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Test Facility", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("TestFacilityID", "TestFacilityID"), New System.Data.Common.DataColumnMapping("ReferenceID", "ReferenceID"), New System.Data.Common.DataColumnMapping("TestFacilityType", "TestFacilityType"), New System.Data.Common.DataColumnMapping("TestFacilityLocation", "TestFacilityLocation"), New System.Data.Common.DataColumnMapping("Volume (m^3)", "Volume (m^3)"), New System.Data.Common.DataColumnMapping("Floor Area (m^2)", "Floor Area (m^2)"), New System.Data.Common.DataColumnMapping("Ceiling Height (m)", "Ceiling Height (m)"), New System.Data.Common.DataColumnMapping("Area/Volume Ratio (1/m)", "Area/Volume Ratio (1/m)"), New System.Data.Common.DataColumnMapping("TestFacilityDescription", "TestFacilityDescription"), New System.Data.Common.DataColumnMapping("Mixing Mechanism", "Mixing Mechanism"), New System.Data.Common.DataColumnMapping("Notes", "Notes")})})
        comSelectCommand.CommandText = "SELECT [Area/Volume Ratio (1/m)], [Ceiling Height (m)], [Floor Area (m^2)], [Mix" & _
    "ing Mechanism], Notes, ReferenceID, TestFacilityDescription, TestFacilityID, Tes" & _
    "tFacilityLocation, TestFacilityType, [Volume (m^3)] FROM [Test Facility]"
        Me.daPdDB.Fill(Me.dsPdDB)

        Me.daPdDB.TableMappings.Clear()

        ' Reached only when every table loaded; an exception from any Fill leaves the constructor
        ' before this line.
        Me.bolIsInitialized = True

    End Sub

    ''' <summary>
    ''' Builds a display list for one facility followed by its reference. strID must match a loaded
    ''' facility whose reference is also loaded, because both rows are used directly.
    ''' </summary>
    Friend Function TestFacilityObject(strID As String) As ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        Dim IgnoreList As New List(Of String)

        If Me.bolIsInitialized = False Then
            Return Nothing
        End If

        Dim rowTestFacility As Particle_DepositionDataSet.Test_FacilityRow
        rowTestFacility = dsPdDB.Test_Facility.FindByTestFacilityID(strID)

        Dim rowReference As Particle_DepositionDataSet.ReferenceRow
        rowReference = dsPdDB.Reference.FindByReferenceID(rowTestFacility.ReferenceID)

        Dim strResultString As String
        Dim colColumn As DataColumn

        Dim testFacObj As New ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))

        ' A pair with a Nothing value is a section header, which lets consumers tell headings
        ' apart from data pairs whose value is an empty string.
        testFacObj.Add(New KeyValuePair(Of String, String)("Test Facility", Nothing))

        ' The foreign key is hidden because the reference section that follows already shows the
        ' reference's own fields.
        IgnoreList.Add("ReferenceID")

        For Each colColumn In dsPdDB.Test_Facility.Columns
            If Not IgnoreList.Contains(colColumn.ColumnName) Then
                ' DataRow.Item returns DBNull.Value, not Nothing, for a database null;
                ' DBNull.ToString gives an empty string, so a null Notes becomes "" on either
                ' branch.
                If rowTestFacility.Item(colColumn.ColumnName) Is Nothing Then
                    strResultString = ""
                Else
                    strResultString = rowTestFacility.Item(colColumn.ColumnName).ToString
                End If
                ' Caption is used as the label; it equals the column name unless the typed dataset
                ' gives it a different caption.
                testFacObj.Add(New KeyValuePair(Of String, String)(colColumn.Caption, strResultString))
            End If

        Next

        testFacObj.Add(New KeyValuePair(Of String, String)("Reference", Nothing))

        ' No columns are skipped here, so ReferenceID does appear, inside the Reference section.
        For Each colColumn In dsPdDB.Reference.Columns
            If rowReference.Item(colColumn.ColumnName) Is Nothing Then
                strResultString = ""
            Else
                strResultString = rowReference.Item(colColumn.ColumnName).ToString
            End If
            testFacObj.Add(New KeyValuePair(Of String, String)(colColumn.Caption, strResultString))
        Next

        Return testFacObj

    End Function

    ''' <summary>
    ''' Same pattern as TestFacilityObject but for one test-conditions row only, with no parent
    ''' section; the facility key is left out.
    ''' </summary>
    Friend Function TestCondObject(strID As String) As ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        Dim IgnoreList As New List(Of String)

        If Me.bolIsInitialized = False Then
            Return Nothing
        End If

        Dim rowTestConds As Particle_DepositionDataSet.Test_ConditionsRow
        ' Must match a loaded row, since the result is read without a check.
        rowTestConds = dsPdDB.Test_Conditions.FindByTestCondID(strID)

        Dim strResultString As String
        Dim colColumn As DataColumn

        Dim testCondObj As New ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))

        testCondObj.Add(New KeyValuePair(Of String, String)("Test Conditions", Nothing))

        IgnoreList.Add("TestFacilityID")

        For Each colColumn In dsPdDB.Test_Conditions.Columns
            If Not IgnoreList.Contains(colColumn.ColumnName) Then
                If rowTestConds.Item(colColumn.ColumnName) Is Nothing Then
                    strResultString = ""
                Else
                    strResultString = rowTestConds.Item(colColumn.ColumnName).ToString
                End If
                testCondObj.Add(New KeyValuePair(Of String, String)(colColumn.Caption, strResultString))
            End If

        Next

        Return testCondObj

    End Function

    ''' <summary>
    ''' Lists one deposition parameter's values and then all columns of its particle. The integer ID
    ''' must exist, and so must its particle row.
    ''' </summary>
    Friend Function PartDepObject(intID As Integer) As ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        If Me.bolIsInitialized = False Then
            Return Nothing
        End If

        Dim rowPartDep As Particle_DepositionDataSet.Deposition_ParameterRow
        rowPartDep = dsPdDB.Deposition_Parameter.FindByDepositionParameterID(intID)

        Dim rowParticle As Particle_DepositionDataSet.ParticleRow
        rowParticle = dsPdDB.Particle.FindByParticleID(rowPartDep.ParticleID)

        Dim strResultString As String
        Dim colColumn As DataColumn

        Dim PartDepObj As New ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))

        PartDepObj.Add(New KeyValuePair(Of String, String)("Deposition Parameter", Nothing))

        Dim IgnoreList As New List(Of String)

        ' The three key columns are left out of the first section; the particle's own ParticleID
        ' still appears in the particle section.
        IgnoreList.Add("DepositionParameterID") 'don't want to output these 
        IgnoreList.Add("TestCondID")
        IgnoreList.Add("ParticleID")

        For Each colColumn In dsPdDB.Deposition_Parameter.Columns
            If Not IgnoreList.Contains(colColumn.ColumnName) Then
                If rowPartDep.Item(colColumn.ColumnName) Is Nothing Then
                    strResultString = ""
                Else
                    strResultString = rowPartDep.Item(colColumn.ColumnName).ToString
                End If
                PartDepObj.Add(New KeyValuePair(Of String, String)(colColumn.Caption, strResultString))
            End If

        Next

        PartDepObj.Add(New KeyValuePair(Of String, String)("Particle", Nothing))

        For Each colColumn In dsPdDB.Particle.Columns
            If rowParticle.Item(colColumn.ColumnName) Is Nothing Then
                strResultString = ""
            Else
                strResultString = rowParticle.Item(colColumn.ColumnName).ToString
            End If
            PartDepObj.Add(New KeyValuePair(Of String, String)(colColumn.Caption, strResultString))
        Next

        Return PartDepObj

    End Function

    ''' <summary>
    ''' Returns only the particle columns under a "Contaminant Properties" heading; the deposition
    ''' row is used only to reach its particle.
    ''' </summary>
    Friend Function ContamOnlyObject(intID As Integer) As ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        If Me.bolIsInitialized = False Then
            Return Nothing
        End If

        Dim rowPartDep As Particle_DepositionDataSet.Deposition_ParameterRow
        rowPartDep = dsPdDB.Deposition_Parameter.FindByDepositionParameterID(intID)

        Dim rowParticle As Particle_DepositionDataSet.ParticleRow
        rowParticle = dsPdDB.Particle.FindByParticleID(rowPartDep.ParticleID)

        Dim colColumn As DataColumn

        Dim ContamObj As New ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))

        ContamObj.Add(New KeyValuePair(Of String, String)("Contaminant Properties", Nothing))

        Dim ResultString As String

        For Each colColumn In dsPdDB.Particle.Columns
            If rowParticle.Item(colColumn.ColumnName) Is Nothing Then
                ResultString = ""
            Else
                ResultString = rowParticle.Item(colColumn.ColumnName).ToString
            End If

            ContamObj.Add(New KeyValuePair(Of String, String)(colColumn.Caption, ResultString))
        Next


        Return ContamObj

    End Function

    ''' <summary>
    ''' Runs a live query, not a dataset lookup. WhereClause is appended verbatim after the
    ''' four-table join, so it must supply its own WHERE keyword and valid Access SQL, for example
    ''' "WHERE Particle.ParticleID = 'P1'". Returns the matching deposition IDs in row order.
    ''' </summary>
    Friend Function SearchDPDB(WhereClause As String) As List(Of Integer)
        If Me.bolIsInitialized = False Then
            Return Nothing
        End If

        Dim rowDepoPer As Particle_DepositionDataSet.Deposition_Parameter1Row

        Dim ResultList As New List(Of Integer)()

        ' No parameters are added for this query; anything the caller needs to filter on must
        ' already be written into WhereClause.
        comSelectCommand.CommandText = Me.PdDbSelect & WhereClause

        ' Routes the result into the scratch table Deposition Parameter1 so the fully loaded
        ' Deposition Parameter table is not touched.
        Me.daPdDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Deposition Parameter1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("DepositionParameterID", "DepositionParameterID")})})

        ' The Finally block always clears the mapping and empties the scratch table, even when the
        ' SQL fails, so the next Fill is not misrouted and no stale IDs carry over into a later
        ' search.
        Try
            Me.daPdDB.Fill(Me.dsPdDB)

            ' The IDs are copied into ResultList before the Finally block empties the table they
            ' come from.
            For Each rowDepoPer In Me.dsPdDB.Deposition_Parameter1
                ResultList.Add(rowDepoPer.DepositionParameterID)
            Next
        Finally
            Me.daPdDB.TableMappings.Clear()

            Me.dsPdDB.Deposition_Parameter1.Clear()
        End Try

        Return ResultList
    End Function

    ''' <summary>
    ''' Lists each particle measured under one test-conditions ID, paired with its deposition ID as
    ''' text, using a parameterized query rather than the loaded tables.
    ''' </summary>
    Friend Function ContamsinTest(strID As String) As List(Of ContamResult)
        If Me.bolIsInitialized = False Then
            Return Nothing
        End If

        Dim rowDepoPer As Particle_DepositionDataSet.Deposition_Parameter1Row
        Dim ResultList As New List(Of ContamResult)()

        ' OLE DB binds parameters by position to each "?", so the name given to the parameter
        ' below has no effect on matching. Because the comparison is LIKE, wildcard characters in
        ' strID act as a pattern.
        comSelectCommand.CommandText = "SELECT     DepositionParameterID, Particle.ParticleID " & _
                                        "FROM         (([Deposition Parameter] " & _
                                        "INNER JOIN Particle ON [Deposition Parameter].ParticleID = Particle.ParticleID) " & _
                                        "INNER JOIN [Test Conditions] ON [Deposition Parameter].TestCondID = [Test Conditions].TestCondID) " & _
                                        "WHERE [Test Conditions].TestCondID LIKE ?"
        ' Clears any parameters left from earlier use so exactly one value binds to the single
        ' placeholder.
        comSelectCommand.Parameters.Clear()
        ' A Nothing strID is sent as an empty string, which without wildcards matches only an
        ' empty TestCondID.
        comSelectCommand.Parameters.AddWithValue("@TestCondID", If(strID, String.Empty))

        Me.daPdDB.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Deposition Parameter1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("DepositionParameterID", "DepositionParameterID"), New System.Data.Common.DataColumnMapping("ParticleID", "ParticleID")})})

        Try
            Me.daPdDB.Fill(Me.dsPdDB)
        Finally
            ' Parameters are removed after the query so the shared command carries none into later
            ' queries such as SearchDPDB's.
            comSelectCommand.Parameters.Clear()
        End Try

        For Each rowDepoPer In Me.dsPdDB.Deposition_Parameter1
            ' The ContamResult gets the particle ID first and the deposition ID converted to a
            ' string second.
            ResultList.Add(New ContamResult(rowDepoPer.ParticleID, rowDepoPer.DepositionParameterID.ToString))
        Next

        ' Resets the mapping and empties the scratch table so later fills and searches start from
        ' an empty Deposition Parameter1.
        Me.daPdDB.TableMappings.Clear()

        Me.dsPdDB.Deposition_Parameter1.Clear()

        Return ResultList
    End Function

    ''' <summary>
    ''' Returns the TestCondID stored in the matching loaded row, which is the key used for the
    ''' lookup; it has no initialization check.
    ''' </summary>
    Friend Function GetTestName(strID As String) As String
        Dim rowTestCond As Particle_DepositionDataSet.Test_ConditionsRow

        rowTestCond = Me.dsPdDB.Test_Conditions.FindByTestCondID(strID)

        Return rowTestCond.TestCondID

    End Function

    ''' <summary>
    ''' Returns the typed row itself, or Nothing when no loaded test conditions row has that key.
    ''' </summary>
    Public Function GetTestCondByID(ByVal ID As String) As Particle_DepositionDataSet.Test_ConditionsRow
        Dim rowTestCond As Particle_DepositionDataSet.Test_ConditionsRow

        rowTestCond = Me.dsPdDB.Test_Conditions.FindByTestCondID(ID)

        Return rowTestCond

    End Function

    Public Function GetTestCondsForTestFac(ByVal ID As String) As Particle_DepositionDataSet.Test_ConditionsRow()
        Dim rowTestConds() As Particle_DepositionDataSet.Test_ConditionsRow

        ' DataTable.Select filters the loaded rows; doubling each single quote keeps an ID such as
        ' O'Hare inside the string literal as 'O''Hare'. The result is an empty array when nothing
        ' matches.
        rowTestConds = dsPdDB.Test_Conditions.Select("TestFacilityID = '" & Replace(ID, "'", "''") & "'")

        Return rowTestConds
    End Function

    Public Function GetPartDepByID(ByVal ID As Integer) As Particle_DepositionDataSet.Deposition_ParameterRow
        Dim rowPartDep As Particle_DepositionDataSet.Deposition_ParameterRow

        rowPartDep = Me.dsPdDB.Deposition_Parameter.FindByDepositionParameterID(ID)

        Return rowPartDep
    End Function

    Public Function GetPartDepsForTestCond(ByVal ID As String) As Particle_DepositionDataSet.Deposition_ParameterRow()
        Dim rowsPartDep() As Particle_DepositionDataSet.Deposition_ParameterRow

        ' Same quoting rule as GetTestCondsForTestFac, applied to the deposition parameters loaded
        ' in memory.
        rowsPartDep = dsPdDB.Deposition_Parameter.Select("TestCondID = '" & Replace(ID, "'", "''") & "'")

        Return rowsPartDep
    End Function

    Public Function GetTestFacs() As Particle_DepositionDataSet.Test_FacilityRow()
        Dim rowsTestFacs() As Particle_DepositionDataSet.Test_FacilityRow

        ' Select with no filter returns every loaded facility row as an array.
        rowsTestFacs = dsPdDB.Test_Facility.Select

        Return rowsTestFacs
    End Function

    Public Function GetParticleByID(ByVal ID As String) As Particle_DepositionDataSet.ParticleRow
        Dim rowParticle As Particle_DepositionDataSet.ParticleRow

        ' Returns Nothing when no loaded particle row has this key.
        rowParticle = Me.dsPdDB.Particle.FindByParticleID(ID)

        Return rowParticle
    End Function

    ''' <summary>
    ''' These three lists stay Nothing until FillSearchLists runs and are replaced on each call.
    ''' </summary>
    Public SearchTestFacList As List(Of String)
    Public SearchTestCondList As List(Of String)
    Public SearchPartDepList As List(Of Integer)

    ''' <summary>
    ''' Takes the IDs from a search such as SearchDPDB and fills the three public lists.
    ''' SearchPartDepList is the caller's own list object, so later changes to IDs also show up
    ''' there.
    ''' </summary>
    Public Sub FillSearchLists(IDs As List(Of Integer))

        SearchPartDepList = IDs

        SearchTestFacList = New List(Of String)
        SearchTestCondList = New List(Of String)

        ' Each ID is walked up from deposition parameter to test conditions to facility, so every
        ' ID must exist in the loaded tables, and so must its parents. Contains keeps each key
        ' once, in first-seen order. For example, IDs {5, 7} both under conditions "A" in facility
        ' "F" give conditions {"A"} and facilities {"F"}.
        For Each ID As Integer In IDs
            Dim rowPartDep As Particle_DepositionDataSet.Deposition_ParameterRow
            rowPartDep = Me.dsPdDB.Deposition_Parameter.FindByDepositionParameterID(ID)

            Dim rowTestCond As Particle_DepositionDataSet.Test_ConditionsRow
            rowTestCond = Me.dsPdDB.Test_Conditions.FindByTestCondID(rowPartDep.TestCondID)
            If Not SearchTestCondList.Contains(rowTestCond.TestCondID) Then
                SearchTestCondList.Add(rowTestCond.TestCondID)
            End If

            Dim rowTestFac As Particle_DepositionDataSet.Test_FacilityRow
            rowTestFac = Me.dsPdDB.Test_Facility.FindByTestFacilityID(rowTestCond.TestFacilityID)
            If Not SearchTestFacList.Contains(rowTestFac.TestFacilityID) Then
                SearchTestFacList.Add(rowTestFac.TestFacilityID)
            End If
        Next
    End Sub
End Class
