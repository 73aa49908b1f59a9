Imports Xunit

''' <summary>
''' Checks PartCoefDB, whose records are partition coefficients reached through two trees. One runs
''' material type → material → chemical; the other runs reference → test facility → test conditions
''' → chemical. Detail lists join a coefficient to its chemical, material and reference. Search
''' returns coefficient IDs that FillSearchLists turns into narrowed lists for both trees.
''' </summary>
Public Class PartCoefDBTests

    ''' <summary>
    ''' Coefficients 100 and 200 share material 10 and conditions TC1, while 300 uses material 20
    ''' and TC2. Materials are matched by their third value (10, 20), not their first, and chemicals
    ''' by their ID (1 Toluene, 2 Xylene).
    ''' </summary>
    Const Rows As String = "
INSERT INTO [Material Type] VALUES ('Gypsum board', 1), ('Carpet', 2);
INSERT INTO Material VALUES (700, 'paper faced', 10, 'Drywall A', 1, NULL), (300, NULL, 20, 'Nylon carpet', 2, NULL);
INSERT INTO Chemical VALUES (8.7e-6, '108-88-3', 1, 'Toluene', 92.14, NULL, 3800, 25), (7.0e-6, '1330-20-7', 2, 'Xylene', 106.17, NULL, 1100, 25);
INSERT INTO Reference VALUES ('Smith', 'Smith 2001', 'Indoor Air', 'R1', 'Sorption on drywall', '2001'), ('Jones', 'Jones 2005', 'Atmos Env', 'R2', 'Carpet sinks', '2005');
INSERT INTO [Test Facility] ([Test Facility ID], Reference, [Test Facility Type], [Test Facility Material]) VALUES ('TF1', 'R1', 'Small chamber', 'steel'), ('TF2', 'R2', 'Vial', 'glass');
INSERT INTO [Test Conditions] ([Test Conditions ID], [Test Facility], [Temperature ( C)], [Relative Humidty (%)]) VALUES ('TC1', 'TF1', 23, 50), ('TC2', 'TF2', 25, 30);
INSERT INTO [Partition Coefficient] ([Partition Coefficient ID], [Chemical Name], [Material Name], [Test Conditions], [Partition Coefficient (g air/g material)], [Analytical Method]) VALUES (100, 1, 10, 'TC1', 0.125, 'GC'), (200, 2, 10, 'TC1', 0.0625, 'GC'), (300, 1, 20, 'TC2', 0.25, 'GC-MS');
"

    <Fact>
    Public Sub OpensAndBrowsesDownToTheRecords()
        Dim db As New PartCoefDB(Create("PartCoef", Rows))
        ' A material's children are the chemicals of its coefficients: Toluene and Xylene for
        ' Drywall A.
        Dim materials = db.GetAllMaterialTypes.Select(Function(t) New PartCoefMaterialTypeViewModel(t.Material_type_ID, t.Material_Type, db, False))
        Assert.Equal("Gypsum board[Drywall A[Toluene Xylene]] Carpet[Nylon carpet[Toluene]]", Tree(materials))
        ' References are keyed and named by the text Reference_ID ('R1', 'R2'), not by the author
        ' column.
        Dim references = db.GetAllReferences.Select(Function(r) New PartCoefReferenceViewModel(r.Reference_ID, r.Reference_ID, db, False))
        ' Each level matches text IDs through [Test Facility].Reference and [Test
        ' Conditions].[Test Facility].
        Assert.Equal("R1[TF1[TC1[Toluene Xylene]]] R2[TF2[TC2[Toluene]]]", Tree(references))
    End Sub

    <Fact>
    Public Sub ShowsTheDetailsOfASelectedNode()
        Dim db As New PartCoefDB(Create("PartCoef", Rows))
        Assert.Equal("paper faced", Detail(db.MaterialObject(10), "Material Description"))
        ' Coefficient 200 is joined to chemical 2 (Xylene) and, through TC1 and TF1, to the title
        ' of reference R1.
        Dim coefficient = db.PartCoef2Object(200)
        Assert.Equal("Xylene", Detail(coefficient, "Chemical Name"))
        Assert.Equal("0.0625", Detail(coefficient, "Partition Coefficient (g air/g material)"))
        Assert.Equal("Sorption on drywall", Detail(coefficient, "Reference Title"))
        ' PartCoef1Object gives the material side: material 10 has type 1, Gypsum board.
        Assert.Equal("Gypsum board", Detail(db.PartCoef1Object(200), "Material Type"))
        Assert.Equal("Jones", Detail(db.ReferenceObject("R2"), "Authors"))
        Assert.Equal("Vial", Detail(db.TestFacilityObject("TF2"), "Test Facility Type"))
        ' The key keeps the schema's spelling 'Humidty', and the whole number 30 is shown without
        ' decimals.
        Assert.Equal("30", Detail(db.TestCondObject("TC2"), "Relative Humidty (%)"))
    End Sub

    <Fact>
    Public Sub SearchesAndBuildsTheTreeOfTheResults()
        Dim db As New PartCoefDB(Create("PartCoef", Rows))
        ' Toluene (92.14) passes both tests, while Xylene (106.17) fails the name pattern, leaving
        ' coefficients 100 and 300.
        Dim found = db.SearchPCDB("WHERE ( Chemical.[Chemical Name] LIKE '%TOL%' AND Chemical.[Molecular Weight] >= 90 )")
        Assert.Equal({100, 300}, found)
        db.FillSearchLists(found)
        Dim materials = db.SearchMaterialTypeList.Select(Function(id) New PartCoefMaterialTypeViewModel(id, db.GetMaterialTypeByID(id).Material_Type, db, True))
        Assert.Equal("Gypsum board[Drywall A[Toluene]] Carpet[Nylon carpet[Toluene]]", Tree(materials))
        ' Reference nodes take the same ID as key and name.
        Dim references = db.SearchReferenceList.Select(Function(id) New PartCoefReferenceViewModel(id, id, db, True))
        Assert.Equal("R1[TF1[TC1[Toluene]]] R2[TF2[TC2[Toluene]]]", Tree(references))
    End Sub

    <Fact>
    Public Sub ListsTheContaminantsOfAMaterial()
        Dim db As New PartCoefDB(Create("PartCoef", Rows))
        ' ContamsinMaterial takes a material ID and pairs each chemical name with its coefficient
        ' ID, not with the chemical ID.
        Assert.Equal({"Toluene 100", "Xylene 200"}, db.ContamsinMaterial(10).Select(Function(c) c.Name & " " & c.ID))
        ' ContamOnlyObject returns the chemical's own fields for coefficient 200; CASN is Xylene's
        ' CAS number.
        Assert.Equal("1330-20-7", Detail(db.ContamOnlyObject(200), "CASN"))
        ' GetTestName(10) returns the name of material 10.
        Assert.Equal("Drywall A", db.GetTestName(10))
    End Sub

    <Fact>
    Public Sub RefusesAMissingFileOrTable()
        Assert.ThrowsAny(Of Exception)(Function() New PartCoefDB(IO.Path.Combine(IO.Path.GetTempPath(), "missing.mdb")))
        Dim e = Assert.ThrowsAny(Of Exception)(Function() New PartCoefDB(Create("PartCoef", "DROP TABLE [Test Facility];")))
        ' The message names the table without the brackets used in the SQL.
        Assert.Contains("no such table: Test Facility", e.Message)
    End Sub

End Class
