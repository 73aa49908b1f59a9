Imports Xunit

''' <summary>
''' Exercises IaqDB against a temporary database built from the EPA schema plus the Rows script
''' below. It covers browsing the tree, detail lists, search, listing a test's contaminants and
''' rejecting bad files. Each test creates its own database file, so the tests share only the
''' constant Rows, which WizardTests also reuses.
''' </summary>
Public Class EpaDBTests

    ''' <summary>
    ''' Test 1000 holds contaminants 1 and 2 and test 2000 holds contaminant 3. ETest.ReferenceID 7
    ''' matches the last value of reference R1, so test 1000 resolves to 'Chamber study'.
    ''' </summary>
    Friend Const Rows As String = "
INSERT INTO Category VALUES ('Flooring', 1), ('Paints', 2);
INSERT INTO Types VALUES (1, 'Carpet', 10), (2, 'Latex paint', 20);
INSERT INTO Material VALUES (100, 'Nylon carpet', 'new', '314110', 10), (200, 'Flat latex', NULL, '325510', 20);
INSERT INTO Reference VALUES ('R1', 'peer', 'Chamber study', 7), ('R2', 'report', 'Field study', 8);
INSERT INTO Testcond (TestCond_ID, [Test Condition Name], [Temperature ( C)], [Test facility construction material]) VALUES (5, 'Small chamber', 23, 'steel'), (6, 'Room', 21, 'glass');
INSERT INTO ETest (ETest_ID, ETestNotes, MaterialType_ID, ReferenceID, [Sample name], TestCond_ID) VALUES (1000, 'n', 100, 7, 'Carpet A', 5), (2000, NULL, 200, 8, 'Paint B', 6);
INSERT INTO Property VALUES ('50-00-0', 'Formaldehyde', 30.03, 1, NULL), ('108-88-3', 'Toluene', 92.14, 2, NULL);
INSERT INTO Equation VALUES ('constant', 'E = k', 1, 1, 'constant'), ('decay', 'E = k exp(-a t)', 2, 2, 'decay');
INSERT INTO Contaminant (Contam_ID, ETest_ID, Model_ID, Property_ID, Coeff_1, Units) VALUES (1, 1000, 2, 1, 0.5, 'mg/m2h'), (2, 1000, 1, 2, 1.5, 'mg/m2h'), (3, 2000, 2, 1, 2.5, 'mg/m2h');
"

    <Fact>
    Public Sub OpensAndBrowsesDownToTheRecords()
        Dim db As New IaqDB(Create("EPA", Rows))
        ' The False flag builds each level from all records; the search test passes True to narrow
        ' the children to the search lists.
        Dim top = db.GetAllCategories.Select(Function(c) New EPACategoryViewModel(c.CategoryID, c.category, db, False))
        ' Under Carpet A, Formaldehyde (contaminant 1) comes before Toluene (contaminant 2).
        Assert.Equal("Flooring[Carpet[Nylon carpet[Carpet A[Formaldehyde Toluene]]]] Paints[Latex paint[Flat latex[Paint B[Formaldehyde]]]]", Tree(top))
    End Sub

    <Fact>
    Public Sub ShowsTheDetailsOfASelectedNode()
        Dim db As New IaqDB(Create("EPA", Rows))
        ' NAICS is the fourth Material value, and the detail list returns it as text.
        Assert.Equal("314110", Detail(db.MaterialObject(100), "NAICS"))
        ' Test details are joined from other tables: the reference via ReferenceID 7 and the
        ' conditions via TestCond_ID 5, whose facility material is 'steel'.
        Assert.Equal("Chamber study", Detail(db.TestObject(1000), "Reference name"))
        Assert.Equal("steel", Detail(db.TestObject(1000), "Test facility construction material"))
        Dim contaminant = db.ContamObject(1)
        Assert.Equal("0.5", Detail(contaminant, "Coeff_1"))
        ' Model_ID 2 selects the 'decay' equation row, and Property_ID 1 supplies the name
        ' Formaldehyde.
        Assert.Equal("E = k exp(-a t)", Detail(contaminant, "Equation"))
        Assert.Equal("Formaldehyde", Detail(contaminant, "ContamName"))
    End Sub

    <Fact>
    Public Sub SearchesAndBuildsTheTreeOfTheResults()
        Dim db As New IaqDB(Create("EPA", Rows))
        ' SearchIaqDB takes a raw WHERE clause and returns contaminant IDs. SQLite's LIKE ignores
        ' ASCII case, so '%FORM%' matches Formaldehyde (30.03 >= 30), giving 1 and 3 but not
        ' Toluene's 2.
        Dim found = db.SearchIaqDB("WHERE ( Property.ContamName LIKE '%FORM%' AND Property.[Molecular weight] >= 30 )")
        Assert.Equal({1, 3}, found)
        ' FillSearchLists must run before SearchCategoryList is read; the True flag then drops
        ' Toluene from Carpet A.
        db.FillSearchLists(found)
        Dim top = db.SearchCategoryList.Select(Function(id) New EPACategoryViewModel(id, db.GetCategoryByID(id).category, db, True))
        Assert.Equal("Flooring[Carpet[Nylon carpet[Carpet A[Formaldehyde]]]] Paints[Latex paint[Flat latex[Paint B[Formaldehyde]]]]", Tree(top))
    End Sub

    <Fact>
    Public Sub ListsTheContaminantsOfATest()
        Dim db As New IaqDB(Create("EPA", Rows))
        ' ContamsInTest pairs each contaminant's property name with its contaminant ID, here in ID
        ' order.
        Assert.Equal({"Formaldehyde 1", "Toluene 2"}, db.ContamsInTest(1000).Select(Function(c) c.Name & " " & c.ID))
    End Sub

    <Fact>
    Public Sub RefusesAMissingFileOrTable()
        Assert.ThrowsAny(Of Exception)(Function() New IaqDB(IO.Path.Combine(IO.Path.GetTempPath(), "missing.mdb")))
        ' A schema without Types already fails in the constructor with SQLite's own message.
        Dim e = Assert.ThrowsAny(Of Exception)(Function() New IaqDB(Create("EPA", "DROP TABLE Types;")))
        Assert.Contains("no such table: Types", e.Message)
    End Sub

End Class
