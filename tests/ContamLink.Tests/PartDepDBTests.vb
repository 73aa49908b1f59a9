Imports Xunit

''' <summary>
''' Checks PartDepDB, where deposition parameters sit under test facility → test conditions →
''' particle, and every key above the parameter is text. The browse test also renames a facility and
''' its conditions to contain apostrophes, showing that child lookups by ID work when the ID holds a
''' quote.
''' </summary>
Public Class PartDepDBTests

    ''' <summary>
    ''' Parameters 1 and 2 belong to conditions A-1 in Chamber A, and parameter 3 belongs to B-1 in
    ''' House B. Particle IDs are names such as 'PSL 0.5'.
    ''' </summary>
    Friend Const Rows As String = "
INSERT INTO Reference (ReferenceID, Authors, [Publication Year], [Reference Title]) VALUES ('R1', 'Lai', '2000', 'Chamber deposition'), ('R2', 'Thatcher', '2002', 'House deposition');
INSERT INTO [Test Facility] (TestFacilityID, ReferenceID, TestFacilityType, [Area/Volume Ratio (1/m)], [Mixing Mechanism]) VALUES ('Chamber A', 'R1', 'chamber', 2.5, 'fan'), ('House B', 'R2', 'house', 1.8, 'none');
INSERT INTO [Test Conditions] (TestCondID, TestFacilityID, [Temperature ( C)], GenerationMethod) VALUES ('A-1', 'Chamber A', 23, 'nebulizer'), ('B-1', 'House B', 21, 'cooking');
INSERT INTO Particle (ParticleID, [Mean Diameter (um)], [Median Diameter (um)]) VALUES ('PSL 0.5', 0.5, 0.48), ('PSL 2.5', 2.5, 2.4);
INSERT INTO [Deposition Parameter] (DepositionParameterID, TestCondID, ParticleID, [Air Change Rate (1/h)], [DepositionRate (1/h)], [DepositionVelocity (m/h)]) VALUES (1, 'A-1', 'PSL 0.5', 0.2, 0.3, 0.1), (2, 'A-1', 'PSL 2.5', 0.2, 1.25, 0.4), (3, 'B-1', 'PSL 0.5', 0.6, 0.4, 0.2);
"

    <Fact>
    Public Sub OpensAndBrowsesDownToTheRecords()
        Dim db As New PartDepDB(Create("PartDep", Rows))
        ' Facility nodes use TestFacilityID as both key and name; the leaves are the particle IDs
        ' of each condition's parameters.
        Dim top = db.GetTestFacs.Select(Function(f) New PartDepTestFacViewModel(f.TestFacilityID, f.TestFacilityID, db, False))
        Assert.Equal("Chamber A[A-1[PSL 0.5 PSL 2.5]] House B[B-1[PSL 0.5]]", Tree(top))
        ' These UPDATEs run after the inserts and rename House B and B-1 in every table that
        ' refers to them. The doubled quotes yield Lai's room and B'1.
        Dim quoted As New PartDepDB(Create("PartDep", Rows & "UPDATE [Test Facility] SET TestFacilityID = 'Lai''s room' WHERE TestFacilityID = 'House B'; UPDATE [Test Conditions] SET TestFacilityID = 'Lai''s room', TestCondID = 'B''1' WHERE TestCondID = 'B-1'; UPDATE [Deposition Parameter] SET TestCondID = 'B''1' WHERE TestCondID = 'B-1';"))
        top = quoted.GetTestFacs.Select(Function(f) New PartDepTestFacViewModel(f.TestFacilityID, f.TestFacilityID, quoted, False))
        Assert.Equal("Chamber A[A-1[PSL 0.5 PSL 2.5]] Lai's room[B'1[PSL 0.5]]", Tree(top))
    End Sub

    <Fact>
    Public Sub ShowsTheDetailsOfASelectedNode()
        Dim db As New PartDepDB(Create("PartDep", Rows))
        Dim facility = db.TestFacilityObject("Chamber A")
        ' Facility details are joined to reference R1 for its title.
        Assert.Equal("chamber", Detail(facility, "TestFacilityType"))
        Assert.Equal("Chamber deposition", Detail(facility, "Reference Title"))
        Assert.Equal("nebulizer", Detail(db.TestCondObject("A-1"), "GenerationMethod"))
        ' Parameter 2 is joined to particle PSL 2.5, so the mean diameter 2.5 appears beside the
        ' rate 1.25.
        Dim deposition = db.PartDepObject(2)
        Assert.Equal("1.25", Detail(deposition, "DepositionRate (1/h)"))
        Assert.Equal("2.5", Detail(deposition, "Mean Diameter (um)"))
    End Sub

    <Fact>
    Public Sub SearchesAndBuildsTheTreeOfTheResults()
        Dim db As New PartDepDB(Create("PartDep", Rows))
        ' ParticleID is text, so '%0.5%' matches only PSL 0.5, and its diameter 0.5 >= 0.4, giving
        ' parameters 1 and 3 in both facilities.
        Dim found = db.SearchDPDB("WHERE ( Particle.ParticleID LIKE '%0.5%' AND Particle.[Mean Diameter (um)] >= 0.4 )")
        Assert.Equal({1, 3}, found)
        db.FillSearchLists(found)
        ' SearchTestFacList holds facility IDs, used as both key and name.
        Dim top = db.SearchTestFacList.Select(Function(id) New PartDepTestFacViewModel(id, id, db, True))
        Assert.Equal("Chamber A[A-1[PSL 0.5]] House B[B-1[PSL 0.5]]", Tree(top))
    End Sub

    <Fact>
    Public Sub ListsTheContaminantsOfATest()
        Dim db As New PartDepDB(Create("PartDep", Rows))
        ' ContamsinTest takes a conditions ID and pairs each particle ID with the parameter ID.
        Assert.Equal({"PSL 0.5 1", "PSL 2.5 2"}, db.ContamsinTest("A-1").Select(Function(c) c.Name & " " & c.ID))
        Assert.Equal("2.5", Detail(db.ContamOnlyObject(2), "Mean Diameter (um)"))
        ' GetTestName returns the conditions ID itself.
        Assert.Equal("A-1", db.GetTestName("A-1"))
    End Sub

    <Fact>
    Public Sub RefusesAMissingFileOrTable()
        Assert.ThrowsAny(Of Exception)(Function() New PartDepDB(IO.Path.Combine(IO.Path.GetTempPath(), "missing.mdb")))
        Dim e = Assert.ThrowsAny(Of Exception)(Function() New PartDepDB(Create("PartDep", "DROP TABLE Particle;")))
        ' The constructor reads Particle, so dropping that table fails at once.
        Assert.Contains("no such table: Particle", e.Message)
    End Sub

End Class
