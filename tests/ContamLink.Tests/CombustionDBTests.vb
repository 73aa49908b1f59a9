Imports Xunit

Public Class CombustionDBTests

    ''' <summary>
    ''' Each category has one type, appliance and test condition, and the key columns are crossed:
    ''' appliance 100 points to facility 60, the second facility row, whose reference 7 is the first
    ''' reference row (Smith).
    ''' </summary>
    Const Rows As String = "
INSERT INTO Category VALUES ('Gas appliances', 1), ('Candles', 2);
INSERT INTO Type VALUES (1, 'Range', 10), (2, 'Scented candle', 20);
INSERT INTO Reference (Authors, [Publication Year], [Degree of Reference], Ref_ID) VALUES ('Smith', '2001', 1, 7), ('Jones', '2005', 2, 8);
INSERT INTO [Facility Specs] ([Reference ID], Type, [Test Facility Name], Fac_ID) VALUES (8, 'chamber', 'Kitchen lab', 50), (7, 'room', 'Test house', 60);
INSERT INTO [Appliance Specs] (Fac_ID, Type_ID, [Fuel Type], [Combustion Type], [Appliance Name], App_ID) VALUES (60, 10, 'natural gas', 'flame', 'Gas range', 100), (50, 20, 'paraffin', 'flame', 'Pillar candle', 200);
INSERT INTO [Test Conditions] (App_ID, [Fuel Consumption Rate (kJ/h)], [Test Conditons Name], Testcond_ID) VALUES (100, 9000, 'Burner high', 1000), (200, 50, 'Steady burn', 2000);
INSERT INTO [Contaminant Properties] (Class, Name, [Molecular Weight], Prop_ID) VALUES ('gas', 'Nitrogen dioxide', 46.01, 31), ('gas', 'Carbon monoxide', 28.01, 32);
INSERT INTO Equation (Equation, Description, Name, Equ_ID) VALUES ('S = G', 'constant rate', 'constant', 41), ('S = G exp(-k t)', 'decaying rate', 'decay', 42);
INSERT INTO [Emission Factors] (Testcond_ID, Equ_ID, Prop_ID, [Units 1], [Coef 1 Value], EF_ID) VALUES (1000, 42, 31, 'mg/h', 0.5, 1), (1000, 41, 32, 'mg/h', 1.5, 2), (2000, 42, 31, 'mg/h', 2.5, 3);
"

    <Fact>
    Public Sub OpensAndBrowsesDownToTheRecords()
        Dim db As New CombustionDB(Create("CSS", Rows))
        Dim top = db.GetAllCategories.Select(Function(c) New CSSCategoryViewModel(c.Cat_ID, c.Category, db, False))
        ' The contaminants under each test follow the EF_ID order of its emission factors: test
        ' 1000 has factors 1 (Prop 31) and 2 (Prop 32), and test 2000 has only factor 3 (Prop 31).
        Assert.Equal("Gas appliances[Range[Gas range[Burner high[Nitrogen dioxide Carbon monoxide]]]] Candles[Scented candle[Pillar candle[Steady burn[Nitrogen dioxide]]]]", Tree(top))
    End Sub

    <Fact>
    Public Sub ShowsTheDetailsOfASelectedNode()
        Dim db As New CombustionDB(Create("CSS", Rows))
        ' Because of the crossed keys, following appliance 100 gives Test house and Smith, not the
        ' Kitchen lab and Jones of the first rows.
        Dim specs = db.SpecsObject(100)
        Assert.Equal("Gas range", Detail(specs, "Appliance Name"))
        Assert.Equal("Test house", Detail(specs, "Test Facility Name"))
        Assert.Equal("Smith", Detail(specs, "Authors"))
        Assert.Equal("9000", Detail(db.TestObject(1000), "Fuel Consumption Rate (kJ/h)"))
        ' Factor 1 joins Prop 31 (Nitrogen dioxide, 46.01) and Equ 42, whose description is
        ' "decaying rate".
        Dim factor = db.EFactorObject(1)
        Assert.Equal("Nitrogen dioxide", Detail(factor, "Name"))
        Assert.Equal("46.01", Detail(factor, "Molecular Weight"))
        Assert.Equal("0.5", Detail(factor, "Coef 1 Value"))
        Assert.Equal("decaying rate", Detail(factor, "Description"))
    End Sub

    <Fact>
    Public Sub SearchesAndBuildsTheTreeOfTheResults()
        Dim db As New CombustionDB(Create("CSS", Rows))
        ' SQLite's LIKE ignores ASCII case, so '%NITRO%' matches Nitrogen dioxide (46.01 ≥ 30),
        ' and Carbon monoxide fails both tests; factors 1 and 3 both use Prop 31.
        Dim found = db.SearchCombustionDB("WHERE ( [Contaminant Properties].Name LIKE '%NITRO%' AND [Contaminant Properties].[Molecular Weight] >= 30 )")
        Assert.Equal({1, 3}, found)
        db.FillSearchLists(found)
        ' This tree is the one from the browsing test without Carbon monoxide, since factor 2 is
        ' not among the found ids.
        Dim top = db.SearchCategoryList.Select(Function(id) New CSSCategoryViewModel(id, db.GetCategoryByID(id).Category, db, True))
        Assert.Equal("Gas appliances[Range[Gas range[Burner high[Nitrogen dioxide]]]] Candles[Scented candle[Pillar candle[Steady burn[Nitrogen dioxide]]]]", Tree(top))
    End Sub

    <Fact>
    Public Sub ListsTheContaminantsOfATest()
        Dim db As New CombustionDB(Create("CSS", Rows))
        ' The numbers expected are the EF_IDs of test 1000's factors (1 and 2), not their Prop_IDs
        ' (31 and 32).
        Assert.Equal({"Nitrogen dioxide 1", "Carbon monoxide 2"}, db.ContamsInTest(1000).Select(Function(c) c.Name & " " & c.ID))
    End Sub

    <Fact>
    Public Sub RefusesAMissingFileOrTable()
        ' Fill opens the file with FailIfMissing=True, so an absent file makes any query throw
        ' instead of creating an empty database.
        Assert.ThrowsAny(Of Exception)(Function() New CombustionDB(IO.Path.Combine(IO.Path.GetTempPath(), "missing.mdb")))
        ' The expected message is the error text that SQLite gives for the dropped table.
        Dim e = Assert.ThrowsAny(Of Exception)(Function() New CombustionDB(Create("CSS", "DROP TABLE Type;")))
        Assert.Contains("no such table: Type", e.Message)
    End Sub

End Class
