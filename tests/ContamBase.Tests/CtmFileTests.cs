/*
 * Builds contaminant files in memory, saves them with CtmFileSave, which returns false when it
 * writes the file, and compares the written text line by line. The cases show species ordered by
 * name and merged onto one time grid, a date range across the year end, and a file name without
 * the .ctm ending being refused.
 */
using System.Linq;
using System.IO;
using ContamBase;
using ContamBase.nsElements;
using Xunit;

public class CtmFileTests
{
    /// <summary>
    /// Wraps a new species in a file species and adds its points in the given order; the name
    /// serves both as species name and as key.
    /// </summary>
    static clsCtmFileSpecies Add(clsCtmFile ctm, string name, params (short date, int time, float conc)[] points)
    {
        var species = new clsCtmFileSpecies(new Species { Name = name });
        foreach (var p in points)
            species.datapoints.AddDataPoint(new clsCtmFileDataPoint { date = p.date, time = p.time, conc = p.conc });
        ctm.species.Add(new ElementName(name), species);
        return species;
    }

    [Fact]
    public void WritesEverySpeciesOnOneTimeGrid()
    {
        var ctm = new clsCtmFile { description = "two species", startDate = 1, endDate = 2 };
        Add(ctm, "B", (1, 0, 5f));
        Add(ctm, "A", (1, 43200, 1f), (2, 43200, 3f));
        string file = TestFiles.Temp(".ctm");

        Assert.False(ctm.CtmFileSave(file));

        // A comes before B. The grid holds each day's 00:00 and 24:00 plus 12:00 from A's points.
        // A holds 1 before its first point, is 2 at 1/1 24:00 (halfway from 1 to 3 across 24
        // hours) and stays at 3 after its last point; B holds its single 5 throughout.
        string[] lines = File.ReadAllLines(file);
        Assert.Equal(new[] { "SpeciesFile ContamW 2.0", "two species", "1/1 !start-of-file date", "1/2 !end-of-file date",
            "2 !number of species", "A", "B", "!Date\tTime\tA\tB\t",
            "1/1\t00:00:00\t1\t5\t", "1/1\t12:00:00\t1\t5\t", "1/1\t24:00:00\t2\t5\t",
            "1/2\t00:00:00\t2\t5\t", "1/2\t12:00:00\t3\t5\t", "1/2\t24:00:00\t3\t5\t" }, lines);
    }

    [Fact]
    public void WritesARangeOverTheYearEndAsTheDatesItStandsFor()
    {
        // Start 365 and end 1 stand for 12/31 through 1/1; Skip(7) passes the four header lines,
        // the species count, the one name and the column heading.
        var ctm = new clsCtmFile { startDate = 365, endDate = 1 };
        Add(ctm, "A", (365, 0, 1f));
        string file = TestFiles.Temp(".ctm");

        Assert.False(ctm.CtmFileSave(file));

        Assert.Equal(new[] { "12/31\t00:00:00\t1\t", "12/31\t24:00:00\t1\t", "1/1\t00:00:00\t1\t", "1/1\t24:00:00\t1\t" }, File.ReadAllLines(file).Skip(7));
    }

    [Fact]
    public void WritesNothingUnlessTheNameEndsInCtm()
    {
        string file = TestFiles.Temp(".txt");
        // A true result reports the refused save, and no file appears.
        Assert.True(new clsCtmFile().CtmFileSave(file));
        Assert.False(File.Exists(file));
    }
}
