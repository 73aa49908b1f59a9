Imports Xunit

''' <summary>
''' Runs the EPA-style browse, detail, search and listing checks against MibenixDB. MibenixDB adds a
''' second tree rooted at divisions beside the category tree. Each Material row carries both a
''' subcategory number and a division/subdivision pair, so every record appears under both roots,
''' and search fills separate lists for each.
''' </summary>
Public Class MibenixDBTests

    ''' <summary>
    ''' The '06 Wood' division has a Panels subdivision that no material uses, which shows how empty
    ''' branches are handled. Nylon carpet points to subcategory 11 and subdivision 968; Flat latex
    ''' points to 21 and 990.
    ''' </summary>
    Const Rows As String = "
INSERT INTO MCategory VALUES (1, 'Flooring'), (2, 'Paints');
INSERT INTO MSubcat VALUES (1, 11, 'Carpets'), (2, 21, 'Latex');
INSERT INTO MFDivision VALUES ('06 Wood', 'Wood', 6), ('09 Finishes', 'Finishes', 9);
INSERT INTO MFSubdiv VALUES ('0610 Panels', 6, 610, 'Panels'), ('0968 Carpet', 9, 968, 'Carpet'), ('0990 Painting', 9, 990, 'Painting');
INSERT INTO Material VALUES (100, 'Nylon carpet', 'new', 1, 9, 968, 11, 1), (200, 'Flat latex', NULL, 2, 9, 990, 21, 2);
INSERT INTO Testcond (TestCond_ID, [Air change rate], [Chamber volume], Temperature) VALUES (5, 1, 0.05, 23), (6, 0.5, 20, 21);
INSERT INTO ETest (ETest_ID, ETestNotes, MaterialType_ID, [Sample name], [Sample substrate], TestCond_ID) VALUES (1000, 'n', 100, 'Carpet A', 'jute', 5), (2000, NULL, 200, 'Paint B', 'gypsum', 6);
INSERT INTO Property VALUES ('50-00-0', 'Formaldehyde', 1, 30.03), ('108-88-3', 'Toluene', 2, 92.14);
INSERT INTO Equation (Equation_ID, Description, Equation, NoOfCoef) VALUES (1, 'constant', 'E = k', 1), (2, 'decay', 'E = k exp(-a t)', 2);
INSERT INTO Contaminant (Contam_ID, CAS, ETest_ID, Model_ID, Property_ID, Coeff_1, ContamDescription) VALUES (1, '50-00-0', 1000, 2, 1, 0.5, 'first'), (2, '108-88-3', 1000, 1, 2, 1.5, NULL), (3, '50-00-0', 2000, 2, 1, 2.5, NULL);
"

    <Fact>
    Public Sub OpensAndBrowsesDownToTheRecords()
        Dim db As New MibenixDB(Create("MIBENIX", Rows))
        ' Category nodes are keyed by MCat_ID and named by MCatName.
        Dim top = db.GetAllCategories.Select(Function(c) New MIBENIXCategoryViewModel(c.MCat_ID, c.MCatName, db, False))
        Assert.Equal("Flooring[Carpets[Nylon carpet[Carpet A[Formaldehyde Toluene]]]] Paints[Latex[Flat latex[Paint B[Formaldehyde]]]]", Tree(top))
        Dim divisions = db.GetAllDivisions.Select(Function(d) New MIBENIXDivisionViewModel(d.MFDiv_ID, d.DivName, db, False))
        ' Every subdivision is listed even without materials, so Panels appears as a childless
        ' leaf. Finishes gathers both materials through Carpet and Painting.
        Assert.Equal("Wood[Panels] Finishes[Carpet[Nylon carpet[Carpet A[Formaldehyde Toluene]]] Painting[Flat latex[Paint B[Formaldehyde]]]]", Tree(divisions))
    End Sub

    <Fact>
    Public Sub ShowsTheDetailsOfASelectedNode()
        Dim db As New MibenixDB(Create("MIBENIX", Rows))
        ' MatNotes is the third Material value, 'new' for material 100.
        Assert.Equal("new", Detail(db.MaterialObject(100), "MatNotes"))
        Assert.Equal("jute", Detail(db.TestObject(1000), "Sample substrate"))
        ' Test 1000 joins Testcond 5, and the volume 0.05 is returned as the text '0.05'.
        Assert.Equal("0.05", Detail(db.TestObject(1000), "Chamber volume"))
        Dim contaminant = db.ContamObject(1)
        Assert.Equal("0.5", Detail(contaminant, "Coeff_1"))
        ' Model_ID 2 matches Equation_ID 2, the decay form.
        Assert.Equal("E = k exp(-a t)", Detail(contaminant, "Equation"))
        Assert.Equal("Formaldehyde", Detail(contaminant, "ContamName"))
    End Sub

    <Fact>
    Public Sub SearchesAndBuildsTheTreeOfTheResults()
        Dim db As New MibenixDB(Create("MIBENIX", Rows))
        ' The clause may name any joined table, here Testcond. Both air change rates (1 and 0.5)
        ' pass >= 0.5, and only Formaldehyde fits the pattern, giving contaminants 1 and 3.
        Dim found = db.SearchMibenixDB("WHERE ( Property.ContamName LIKE '%FORM%' AND Testcond.[Air change rate] >= 0.5 )")
        Assert.Equal({1, 3}, found)
        ' One call fills both the category and the division search lists.
        db.FillSearchLists(found)
        Dim top = db.SearchCategoryList.Select(Function(id) New MIBENIXCategoryViewModel(id, db.GetCategoryByID(id).MCatName, db, True))
        Assert.Equal("Flooring[Carpets[Nylon carpet[Carpet A[Formaldehyde]]]] Paints[Latex[Flat latex[Paint B[Formaldehyde]]]]", Tree(top))
        Dim divisions = db.SearchDivisionList.Select(Function(id) New MIBENIXDivisionViewModel(id, db.GetDivisionByID(id).DivName, db, True))
        ' Only divisions that hold a found contaminant are listed, so Wood, present in the full
        ' tree, is absent here.
        Assert.Equal("Finishes[Carpet[Nylon carpet[Carpet A[Formaldehyde]]] Painting[Flat latex[Paint B[Formaldehyde]]]]", Tree(divisions))
    End Sub

    <Fact>
    Public Sub ListsTheContaminantsOfATest()
        Dim db As New MibenixDB(Create("MIBENIX", Rows))
        Assert.Equal({"Formaldehyde 1", "Toluene 2"}, db.ContamsInTest(1000).Select(Function(c) c.Name & " " & c.ID))
        ' GetTestName returns the test's sample name.
        Assert.Equal("Carpet A", db.GetTestName(1000))
    End Sub

    <Fact>
    Public Sub RefusesAMissingFileOrTable()
        Assert.ThrowsAny(Of Exception)(Function() New MibenixDB(IO.Path.Combine(IO.Path.GetTempPath(), "missing.mdb")))
        Dim e = Assert.ThrowsAny(Of Exception)(Function() New MibenixDB(Create("MIBENIX", "DROP TABLE MSubcat;")))
        ' The constructor reads MSubcat, so dropping it fails with SQLite's message.
        Assert.Contains("no such table: MSubcat", e.Message)
    End Sub

End Class
