/*
 * Writes small binary results files by hand, opens them with clsSimReader against a project with
 * matching element counts, and checks how the reader moves between days and steps, loads the
 * current step into the project and gathers series over a time range. SimFile writes a header of
 * integers followed by one fixed-size record per step, each value derived from base = day * 100 +
 * step, so an asserted number shows the day, step, element and column it came from. The last test
 * adds per-cell files for one-dimensional zones read through ReadRxr and ReadRz1.
 */
using System;
using System.IO;
using System.Linq;
using ContamBase;
using ContamBase.nsIcons;
using Path = ContamBase.nsIcons.Path;
using Xunit;

/// <summary>
/// Reads results of a project of two zones, a junction, two paths and a duct with two
/// contaminants, simulated from day 40 at 01:00 to day 41 at 02:00 in hourly steps. Every value
/// in the files encodes where it is: base = day * 100 + step.
/// </summary>
public class SimReaderTests
{
    /// <summary>
    /// Bytes per record: 32 for the day, a short, the time in seconds and six ambient floats; 16
    /// for each of three links (number and three floats); 16 for each of three nodes' flow data; 12
    /// for each of three nodes' two concentrations.
    /// </summary>
    const int RecordSize = 32 + 3 * 16 + 3 * 16 + 3 * 12;

    /// <summary>
    /// Two zones and a junction give three nodes, two paths and a duct three links, matching the
    /// counts each record carries.
    /// </summary>
    static clsProject Project(int zones = 2)
    {
        var prj = new clsProject();
        for (int i = 0; i < zones; i++) prj.ZoneList.Add(new Zone());
        prj.PathList.Add(new Path());
        prj.PathList.Add(new Path());
        prj.JctList.Add(new Junction());
        prj.DuctList.Add(new Duct());
        prj.ContamElements.nCtms = 2;
        return prj;
    }

    /// <summary>The record of a day's step, placed as the reader finds it.</summary>
    static int Record(int day, int step) => day == 40 ? step : 25 + step;

    /// <summary>A file with or without zone flow data, and with the mass-node table given.</summary>
    static string SimFile(int zoneFlow = 1, int[] massNodes = null)
    {
        var file = TestFiles.Temp(".sim");
        using (var w = new BinaryWriter(File.Create(file)))
        {
            var header = new[] { 24, 2, 2, 2, 1, 1, 3600, 40, 3600, 41, 7200, 1, zoneFlow, 1, 4, 4, 3,
                0, 0, 0, 1, 0, 1, 2, 1, 0, 0, 0, 1, 0, 1, 2, 1, 0, 0, 1, 1, 2, 1 };
            // A given mass-node table overwrites the header values from index 25 on; index 12
            // carries the zone-flow flag.
            massNodes?.CopyTo(header, 25);
            foreach (int v in header)
                w.Write(v);
            long start = w.BaseStream.Position;
            foreach (var (day, steps) in new[] { (40, 24), (41, 3) })
                for (int step = 0; step < steps; step++)
                {
                    int b = day * 100 + step;
                    // Without zone flow the node block is left out, so each record shrinks by 48
                    // bytes and seeks use the smaller size.
                    w.BaseStream.Position = start + Record(day, step) * (RecordSize - (1 - zoneFlow) * 48);
                    w.Write((short)day); w.Write((short)1); w.Write(step * 3600);
                    w.Write((float)b); w.Write(b + 0.5f); w.Write(2f); w.Write(90f);
                    w.Write(b * 10 + 1f); w.Write(b * 10 + 2f);
                    // Links j = 1 to 3: the number, b*10 + j, that plus 0.25, and its negative;
                    // day 41 step 1 link 2 gives 41012, 41012.25 and -41012.
                    for (int j = 1; j <= 3; j++) { w.Write(j); w.Write(b * 10 + j + 0f); w.Write(b * 10 + j + 0.25f); w.Write(-(b * 10 + j + 0f)); }
                    // Nodes n = 1 to 3: the number, temperature b*10 + n, pressure b*10 + n + 0.5,
                    // and n again.
                    for (int n = 1; n <= 3 * zoneFlow; n++) { w.Write(n); w.Write(b * 10 + n + 0f); w.Write(b * 10 + n + 0.5f); w.Write(n + 0f); }
                    // Node concentrations: b*100 + n*10 for the first contaminant and one more for
                    // the second.
                    for (int n = 1; n <= 3; n++) { w.Write(n); w.Write(b * 100 + n * 10 + 0f); w.Write(b * 100 + n * 10 + 1f); }
                }
        }
        return file;
    }

    static clsSimReader Open(clsProject prj, string file = null)
    {
        var reader = new clsSimReader();
        // SimOpen returns true when the file's counts match the project.
        Assert.True(reader.SimOpen(file ?? SimFile(), prj));
        return reader;
    }

    [Fact]
    public void OpensAMatchingFileAndRefusesOneWhoseCountsDiffer()
    {
        var errors = TestFiles.Errors();
        var prj = Project();
        var reader = Open(prj);
        Assert.Equal(new short[] { 40, 41 }, reader.DaysInSim());
        // Opening writes airflow numbers into the project's zones and ducts.
        Assert.Equal(2, prj.ZoneList[2].afn_nr);
        Assert.Equal(2, prj.DuctList[1].afp_nr);

        var refused = new clsSimReader();
        // A third zone makes the counts differ, so the open fails with exactly one message.
        Assert.False(refused.SimOpen(SimFile(), Project(zones: 3)));
        Assert.Equal("2 The number of elements in this sim file do not match the project file so this sim file cannot be used.", errors.Single());
        // The refused reader still answers: reading node conditions returns without throwing and
        // reading ambient conditions returns true.
        refused.ReadAllCurrentNodeConditions();
        Assert.True(refused.ReadCurrentAmbientConditions());
    }

    [Fact]
    public void MovesThroughTimeAndReadsTheCurrentStepIntoTheProject()
    {
        var prj = Project();
        var reader = Open(prj);
        // The reader starts at the first step, 01:00 of day 40, and that day holds 23 hourly times
        // from 01:00 to 23:00.
        Assert.Equal("01:00:00", reader.currentTimeString);
        Assert.Equal(Enumerable.Range(1, 23).Select(h => h * 3600), reader.TimesInCurrentDay());

        // Stepping past 23:00 moves to 00:00 of day 41, and stepping back returns to 23:00.
        Assert.True(reader.SetTime("23:00:00"));
        Assert.True(reader.NextTimeStep());
        Assert.Equal(41, reader.DateIndex);
        Assert.Equal("00:00:00", reader.currentTimeString);
        Assert.True(reader.PreviousTimeStep());
        Assert.Equal("23:00:00", reader.currentTimeString);
        Assert.False(reader.SetDateX("2/10"));
        Assert.True(reader.SetTime(3600));
        // Day 41 holds 00:00, 01:00 and 02:00.
        Assert.Equal(new[] { 0, 3600, 7200 }, reader.TimesInCurrentDay());

        Assert.False(reader.ReadCurrentAmbientConditions());
        reader.ReadAllCurrentNodeConditions();
        reader.ReadAllCurrentLinkFlows();
        reader.ReadAllCurrentNodeConcentrations();
        // At day 41, 01:00 the base is 4101: ambient temperature 4101 and concentrations 41011 and
        // 41012; zone 2 is node 2, so temperature 41012 and pressure 41012.5; the junction is node
        // 3 at 41013.
        Assert.Equal(new[] { 4101f, 41011f, 41012f }, new[] { prj.ambt.TemperatureResult, prj.ambt.ConcentrationResults[0], prj.ambt.ConcentrationResults[1] });
        Assert.Equal(new[] { 41012f, 41012.5f, 41013f }, new[] { prj.ZoneList[2].TemperatureResult, prj.ZoneList[2].PressureResult, prj.JctList[1].TemperatureResult });
        // Path 2 is link 2 (41012 + 0.25) and the duct link 3, whose second flow is -41013; zone
        // 1's concentrations are 4101*100 + 10 and one more.
        Assert.Equal(new[] { 41012.25f, -41013f }, new[] { prj.PathList[2].Flow0Result, prj.DuctList[1].Flow1Result });
        Assert.Equal(new[] { 410110f, 410111f, 410130f }, new[] { prj.ZoneList[1].ConcentrationResults[0], prj.ZoneList[1].ConcentrationResults[1], prj.JctList[1].ConcentrationResults[0] });
        Assert.True(reader.SetDate("Feb12"));
    }

    [Fact]
    public void GathersAllDataOfAStepAndTheSeriesOfAnItem()
    {
        var reader = Open(Project());
        reader.SetDate(41);
        reader.SetTime(3600);

        AllCurrentData all = reader.GetAllCurrentData();
        Assert.Equal(4101f, all.wdat.Tambt);
        Assert.Equal(new[] { 41011f, 41012f, 41013f }, all.fdat.Select(f => f.dP));
        // zdat lists nodes 1 to 3, and Concentrations gives the ambient pair followed by each
        // node's pair.
        Assert.Equal(new[] { 1, 2, 3 }, all.zdat.Select(z => z.nr));
        Assert.Equal(new[] { 41011f, 41012f, 410110f, 410111f, 410120f, 410121f, 410130f, 410131f }, all.Concentrations.Cast<float>());

        var series = reader.GetItemDataOverTime(new clsSimReader.DataNeeded
        { dtype = clsSimReader.DataNeeded.dataType.zonetemperature, iconNumber = 2, startDate = 41, startTime = 0, endDate = 41, endTime = 7200 });
        // The series runs from start to end inclusive: zone 2's temperature at steps 0, 1 and 2 of
        // day 41 is 41002, 41012 and 41022.
        Assert.Equal(new[] { 41002f, 41012f, 41022f }, series.valueData);
        Assert.Equal(new DateTime(2007, 2, 10, 2, 0, 0), series.timeData.Last());
        Assert.Equal(new[] { 41001.25f, 41011.25f, 41021.25f }, reader.GetItemDataOverTime(new clsSimReader.DataNeeded
        { dtype = clsSimReader.DataNeeded.dataType.pathprimaryflow, iconNumber = 1, startDate = 41, endDate = 41, endTime = 7200 }).valueData);
        // ContamNumber 1 selects the value written with +1, so zone 1 at step 0 gives 410011.
        Assert.Equal(new[] { 410011f, 410111f, 410211f }, reader.GetItemDataOverTime(new clsSimReader.DataNeeded
        { dtype = clsSimReader.DataNeeded.dataType.zoneconcentration, iconNumber = 1, ContamNumber = 1, startDate = 41, endDate = 41, endTime = 7200 }).valueData);
        // Gathering series leaves the reader where it was set, day 41 at 01:00, which is index 1
        // of that day's times.
        Assert.Equal(41, reader.DateIndex);
        Assert.Equal(1, reader.TimeIndex);

        // With this mass-node table zone 1's concentrations come from the row written for node 3
        // (410031 = 4100*100 + 3*10 + 1).
        Assert.Equal(new[] { 410031f, 410131f, 410231f }, Open(Project(), SimFile(massNodes: new[] { 0, 0, 1, 0, 0, 2, 1, 1 })).GetItemDataOverTime(new clsSimReader.DataNeeded
        { dtype = clsSimReader.DataNeeded.dataType.zoneconcentration, iconNumber = 1, ContamNumber = 1, startDate = 41, endDate = 41, endTime = 7200 }).valueData);
        // Without zone flow data, path flows are still found in the smaller records.
        Assert.Equal(new[] { 41001.25f, 41011.25f, 41021.25f }, Open(Project(), SimFile(zoneFlow: 0)).GetItemDataOverTime(new clsSimReader.DataNeeded
        { dtype = clsSimReader.DataNeeded.dataType.pathprimaryflow, iconNumber = 1, startDate = 41, endDate = 41, endTime = 7200 }).valueData);
    }

    [Fact]
    public void ASeriesOverTwoDaysHoldsEachTimeOnce()
    {
        var series = Open(Project()).GetItemDataOverTime(new clsSimReader.DataNeeded
        { dtype = clsSimReader.DataNeeded.dataType.zonetemperature, iconNumber = 2, startDate = 40, startTime = 3600, endDate = 41, endTime = 7200 });
        // Across the day boundary the series holds 26 hourly times with none repeated.
        Assert.Equal(Enumerable.Range(1, 26).Select(h => new DateTime(2007, 2, 9).AddHours(h)), series.timeData);
        // Items 22 to 24 are 23:00 of day 40, holding step 22's value 40222, then 00:00 and 01:00
        // of day 41.
        Assert.Equal(new[] { 40222f, 41002f, 41012f }, series.valueData.Skip(22).Take(3));
    }

    [Fact]
    public void ReadsTheCellsOfOneDimensionalZones()
    {
        var prj = Project();
        var reader = Open(prj);
        string rxr = TestFiles.Temp(".rxr"), rz1 = TestFiles.Temp(".rz1");
        // The rxr file holds a float, a run of integers and six floats in the layout ReadRxr
        // expects; zone 2 ends up with three cells.
        using (var w = new BinaryWriter(File.Create(rxr)))
        {
            w.Write(0f);
            foreach (int v in new[] { 3600, 40, 3600, 41, 7200, 0, 0, 1, 2, 2, 1, 3, 2, 3 }) w.Write(v);
            for (int i = 0; i < 6; i++) w.Write(1f);
        }
        // Each rz1 record is 32 bytes, day and time as ints then two floats for each of three
        // cells, and records follow one another with no gap.
        using (var w = new BinaryWriter(File.Create(rz1)))
            foreach (var (day, steps) in new[] { (40, 24), (41, 3) })
                for (int step = 0; step < steps; step++)
                {
                    w.BaseStream.Position = (day == 40 ? step : 24 + step) * 32;
                    w.Write(day); w.Write(step * 3600);
                    for (int cell = 1; cell <= 3; cell++) { w.Write(day * 1000 + step * 10 + cell + 0f); w.Write(-(day * 1000 + step * 10 + cell + 0f)); }
                }

        // ReadRxr returns false on success.
        Assert.False(reader.ReadRxr(rxr, prj.ZoneList));
        Assert.Equal(3, prj.ZoneList[2].numberOfCells);
        reader.SetDate(41);
        reader.SetTime(7200);
        // At day 41, 02:00 (step 2) zone 2's cells take each cell's second value, the negative of
        // 41000 + 20 + cell.
        Assert.False(reader.ReadRz1(rz1, 2, prj.ZoneList));
        Assert.Equal(new[] { -41021f, -41022f, -41023f }, prj.ZoneList[2].cellData);
        // A temporary name with nothing written to it makes ReadRz1 return true.
        Assert.True(reader.ReadRz1(TestFiles.Temp(".rz1"), 2, prj.ZoneList));
    }
}
