/*
 * Builds a small one-level project in code, runs the building check on it and inspects what comes
 * back: the return value (false when nothing is wrong), the messages gathered by TestFiles.Errors,
 * the private ErrList read by reflection, and the zones and junctions the check writes into paths
 * and junctions. Project lays the icons on the level's grid and adds zones and paths in the same
 * order, so icon number n refers to the n-th zone or path. Each test changes one part of that
 * project before calling the check, such as the element between the rooms, the run settings or
 * extra icons.
 */
using System;
using System.Collections.Generic;
using System.Reflection;
using ContamBase;
using ContamBase.nsControls;
using ContamBase.nsElements.nsAirflowElements;
using ContamBase.nsIcons;
using Path = ContamBase.nsIcons.Path;
using Xunit;

/// <summary>
/// Checks a one-level project drawn on a 7 by 12 grid: two rooms side by side inside walls, a
/// door from ambient into zone 1 (path 1) and a door from zone 1 into zone 2 (path 2).
/// </summary>
public class BuildingCheckTests
{
    const string WeatherHeader = "WeatherFile ContamW 2.0\nTwo days\n1/1 1/2\n1/1 1 1 0 283.15\n1/2 2 1 0 283.15\n";
    const string CtmHeader = "SpeciesFile ContamW 2.0\ntwo species\n1/1 !start-of-file date\n1/2 !end-of-file date\n";

    static clsProject Project(typed_afe between)
    {
        // Height and Width are set first because the sketch arrays below are sized from them.
        var prj = new clsProject { Height = 7, Width = 12 };
        var level = new Level { Name = "Ground" };
        prj.levels.AddToTopOfBuilding(level);
        prj.SketchArrays = new clsSketchArrays(prj, prj.Height, prj.Width, false);
        // Draws on the single level built here; walls keep icon number 0.
        void Icon(SymbolNums s, int row, int col, int number = 0) => Draw(level, s, row, col, number);
        // Rows 1 and 5 are the top and bottom walls from column 1 to 10, with corner pieces where
        // the three upright walls at columns 1, 6 and 10 meet them.
        foreach (int row in new[] { 1, 5 })
            for (int col = 1; col <= 10; col++)
                Icon(col == 1 || col == 6 || col == 10 ? SymbolNums.WALL_CORNER : SymbolNums.WALL_NS, row, col);
        // The upright walls fill rows 2 to 4, closing a left room (columns 2 to 5) and a right
        // room (columns 7 to 9).
        foreach (int col in new[] { 1, 6, 10 })
            for (int row = 2; row <= 4; row++)
                Icon(SymbolNums.WALL_EW, row, col);
        // For n = 1 the room icon goes to (3, 3) and the door to (3, 1) on the outer wall; for n =
        // 2 the room goes to (3, 8) and the door to (3, 6) on the dividing wall, so path 2 joins
        // the two rooms.
        for (int n = 1; n <= 2; n++)
        {
            prj.ZoneList.Add(new Zone { VAR_P = true, pld = level });
            Icon(SymbolNums.ROOM, 3, 5 * n - 2, n);
            // Path 1 is always an orifice, which gives zone 1 a variable-flow link to ambient;
            // only path 2 takes the element under test. WtoE puts the west side of the door into
            // zn and the east side into zm.
            prj.PathList.Add(new Path { afe = n == 1 ? new pl_orfc(false) : between, dir = Path.path_direction.WtoE, ld = level });
            Icon(SymbolNums.DOOR, 3, 5 * n - 4, n);
        }
        return prj;
    }

    /// <summary>
    /// bldg_check returns true when it finds a problem.
    /// </summary>
    static bool Check(clsProject prj) => new clsBuildingCheck(prj).bldg_check(true);

    /// <summary>Runs the check and returns the messages it placed on the drawing.</summary>
    static List<string> Messages(clsProject prj)
    {
        var check = new clsBuildingCheck(prj);
        check.bldg_check(true);
        // ErrList is private, so reflection reads the messages placed on the drawing; if the field
        // is renamed, GetField yields null and this line throws.
        var list = (List<BuildingCheckError>)typeof(clsBuildingCheck).GetField("ErrList", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(check);
        return list.ConvertAll(e => e.msg);
    }

    /// <summary>
    /// Icons store symbol, row and column as shorts, so the ints are narrowed here.
    /// </summary>
    static void Draw(ILevel level, SymbolNums s, int row, int col, int number) =>
        level.Icons.Add(new clsIcon { icon = (short)s, row = (short)row, col = (short)col, number = number });

    [Fact]
    public void PassesAProjectWhoseZonesReachAmbientAndLinksTheirPaths()
    {
        var errors = TestFiles.Errors();
        var prj = Project(new pl_orfc(false));

        Assert.False(Check(prj));

        Assert.Empty(errors);
        // The check fills zn and zm from the cells beside each door: ambient west of door 1 and
        // zone 1 east of it, then zone 1 and zone 2 on either side of door 2.
        Assert.Same(prj.ambt, prj.PathList[1].zn);
        Assert.Same(prj.ZoneList[1], prj.PathList[1].zm);
        Assert.Same(prj.ZoneList[1], prj.PathList[2].zn);
        Assert.Same(prj.ZoneList[2], prj.PathList[2].zm);
    }

    [Fact]
    public void ReportsAZoneReachedOnlyThroughAFan()
    {
        var errors = TestFiles.Errors();

        // With a fan between the rooms, zone 2 has no variable-flow route to ambient, so the check
        // fails with a single message pointing to the log.
        Assert.True(Check(Project(new fn_cvf(false))));

        Assert.Equal(new[] { "2 Zones/junctions not connected to ambient by variable flow link." + Environment.NewLine + "See CONTAMW2.LOG for list." }, errors);
    }

    [Fact]
    public void KeepsAnErrorFoundBeforeAGoodPath()
    {
        var prj = Project(new pl_orfc(false));
        var level = (Level)prj.PathList[1].ld;
        // Path 3 is a second orifice whose door faces north to south.
        prj.PathList.Add(new Path { afe = new pl_orfc(false), dir = Path.path_direction.NtoS, ld = level });
        // The wall piece and door 3 share cell (3, 4) inside zone 1, so the cells north and south
        // of it both lie in zone 1; on row 3 this door sits between door 1 and door 2, and the
        // later, valid door 2 must not clear the failure.
        level.Icons.Add(new clsIcon { icon = (short)SymbolNums.WALL_NS, row = 3, col = 4 });
        level.Icons.Add(new clsIcon { icon = (short)SymbolNums.DOOR, row = 3, col = 4, number = 3 });

        Assert.True(Check(prj));
    }

    [Fact]
    public void TestsTheHeadersOfTheWeatherAndContaminantFiles()
    {
        var errors = TestFiles.Errors();
        var prj = Project(new pl_orfc(false));
        // With these run settings the check also reads the headers of the weather and contaminant
        // files named by the project.
        prj.RunControlData.sim_af = 1;
        prj.RunControlData.sim_mf = 2;
        prj.WTHfile = TestFiles.Temp(".wth", WeatherHeader);
        prj.CTMfile = TestFiles.Temp(".ctm", CtmHeader);
        Assert.False(Check(prj));
        Assert.Empty(errors);

        // Only the program name in the species header changes; the check reports the header line
        // it read, then that the header is invalid.
        prj.CTMfile = TestFiles.Temp(".ctm", CtmHeader.Replace("ContamW 2.0", "Other 2.0 ! made elsewhere"));
        Assert.True(Check(prj));
        Assert.Equal(new[] { "1 Invalid header data: SpeciesFile Other 2.0 ! made elsewhere", "2 The contaminant file header is not valid." }, errors);

        errors.Clear();
        // The contaminant file is still the bad one from above, yet the weather message is second
        // in the list, so the weather file's messages come before the contaminant file's.
        prj.WTHfile = TestFiles.Temp(".wth", WeatherHeader.Replace("2.0", "1.0"));
        Assert.True(Check(prj));
        Assert.Equal("2 The weather file header is not valid.", errors[1]);
    }

    [Fact]
    public void SequencesSuperElementsAndChecksSuperNodesAndSensors()
    {
        var errors = TestFiles.Errors();
        var prj = Project(new pl_orfc(false));
        // A super element with CF_DEF set, a sensor in its panel and a sub-node icon on its own
        // level passes with no message.
        var se = new ctrlse { CF_DEF = true, pld = new Level() };
        se.pnl.Add(new ct_sns());
        Draw(se.pld, SymbolNums.SUB1_O, 1, 1, 1);
        prj.SctrleList.Add(se);
        Assert.False(Check(prj));
        Assert.Empty(errors);

        prj = Project(new pl_orfc(false));
        // A super node whose panel holds a CT_SPH control, drawn at (3, 4) inside zone 1, yields
        // exactly one message on the drawing.
        var sup = new ct_sup { sctrle = se };
        sup.pnl.Add(new baseControl(baseControl.controlType.CT_SPH));
        prj.CtrlList.Add(sup);
        Draw(prj.levels.Bottom, SymbolNums.SUPER_N, 3, 4, 1);
        Assert.Equal(new[] { "A super node has undefined phantom sub-nodes." }, Messages(prj));

        prj = Project(new pl_orfc(false));
        prj.ZoneList.Add(new Zone());
        prj.ZoneList.Add(new Zone());
        for (int n = 3; n <= 5; n++) prj.PathList.Add(new Path { AHS_P = true });
        // The air-handling system refers to zones 3 and 4 and paths 3, 4 and 5, all added just
        // above with AHS_P set on the paths; its icon at (2, 7) lies in the right room, the sensor
        // icon sits beside it, and the sensor reads path 3.
        var ahs = new AHSystem { Name = "System", zone_r = 3, zone_s = 4, path_r = 3, path_s = 4, path_x = 5 };
        prj.AhsList.Add(ahs.NameElement, ahs);
        prj.CtrlList.Add(new ct_sns { src = prj.PathList[3] });
        Draw(prj.levels.Bottom, SymbolNums.AHS, 2, 7, 1);
        Draw(prj.levels.Bottom, SymbolNums.SENSE_OBSD1, 2, 8, 1);
        Assert.False(Check(prj));
        Assert.Empty(errors);
    }

    [Fact]
    public void JoinsTerminalsToTheLevelBelowAndTypesThemByTheirSymbol()
    {
        var errors = TestFiles.Errors();
        var prj = Project(new pl_orfc(false));
        var upper = new Level { Name = "Upper" };
        prj.levels.AddToTopOfBuilding(upper);
        // The upper junction starts as a plain terminal; the lower one starts without a type set.
        Junction below = new Junction(), above = new Junction { jtype = Junction.jct_type.terminal };
        prj.JctList.Add(below);
        prj.JctList.Add(above);
        // Both terminal icons sit at row 3, column 4, one level apart; after the check the lower
        // one is a terminal and the upper one terminalwithwind, each typed by its symbol.
        Draw(prj.levels.Bottom, SymbolNums.termdn2, 3, 4, 1);
        Draw(upper, SymbolNums.termup, 3, 4, 2);

        Assert.False(Check(prj));

        Assert.Empty(errors);
        Assert.Equal(Junction.jct_type.terminal, below.jtype);
        Assert.Equal(Junction.jct_type.terminalwithwind, above.jtype);
    }

    [Fact]
    public void ReportsAZoneWithZeroVolumeWhenSimulatingContaminants()
    {
        var prj = Project(new pl_orfc(false));
        // These contaminant settings make zone volume matter; zone 1 keeps its unset volume while
        // zone 2 gets 30, so only zone 1 is named, together with its level's name.
        prj.RunControlData.sim_mf = 2;
        prj.RunControlData.sim_sts = 1;
        prj.ZoneList[1].name = "Office";
        prj.ZoneList[2].Vol = 30;

        Assert.Equal(new[] { "The zone named <Office> on level <Ground> has zero volume." }, Messages(prj));
    }
}
