/*
 * Reads day and week schedules from text, looks them up by name and by number, saves them and
 * reads the saved text again to see it unchanged. Read loads day schedules before week schedules,
 * so the week's day numbers have schedules to refer to. The last test feeds a mismatched schedule
 * number and an unknown day schedule and checks the messages reported while reading and saving.
 */
using ContamBase;
using ContamBase.nsElements;
using Xunit;

public class ScheduleTests
{
    /// <summary>
    /// Each day schedule has a header line, a description line and its time-value points; -999 ends
    /// the block.
    /// </summary>
    const string Days = "2 ! day-schedules:\n! # npts shap utyp ucnv name\n" +
        "  1    3    0    1    0 home\nat home\n 00:00:00 1\n 12:00:00 0.5\n 24:00:00 1\n" +
        "  2    2    0    1    0 work\nat work\n 00:00:00 0\n 24:00:00 0\n-999\n";
    const string Weeks = "1 ! week-schedules:\n! # utyp ucnv name\n  1    1    0 week\nthe week\n 2 1 1 1 1 1 2 2 2 2 2 2\n-999\n";

    static clsScheduleLibrary Read(string days, string weeks)
    {
        var library = new clsScheduleLibrary();
        library.dschd_read(TestFiles.Reader(days));
        library.wschd_read(TestFiles.Reader(weeks));
        return library;
    }

    [Fact]
    public void ReadsLooksUpSavesAndReadsBackSchedules()
    {
        var errors = TestFiles.Errors();
        var library = Read(Days, Weeks);

        IDaySchedule home = library.GetDayScheduleByName("home");
        Assert.Equal("at home", home.Description);
        // Times are seconds of the day, 12:00:00 being 43200 and 24:00:00 86400, and points are
        // keyed by those seconds.
        Assert.Equal(new[] { 0, 43200, 86400 }, new[] { home.ScheduleDataPoints.Values[0].Time, home.ScheduleDataPoints.Values[1].Time, home.ScheduleDataPoints.Values[2].Time });
        Assert.Equal(0.5f, home.ScheduleDataPoints[43200].Value);
        Assert.Equal(2, library.GetDayScheduleNumberByName("work"));
        WeekSchedule week = library.GetWeekScheduleByName("week");
        // The week refers to day schedules by number: its first entry 2 is work and its second
        // entry 1 is home.
        Assert.Equal("work", week.GetDaySchedule(0).Name);
        Assert.Equal("home", week.GetDaySchedule(1).Name);
        // Swapping the names keeps schedule 2 second in the text, so the week's first entry now
        // resolves to the one named home: lookup goes by number, not by name.
        var unsorted = Read(Days.Replace("home", "x").Replace("work", "home").Replace("x", "work"), Weeks);
        Assert.Equal("home", unsorted.GetWeekScheduleByName("week").GetDaySchedule(0).Name);

        string days = TestFiles.Written(library.dschd_save);
        string weeks = TestFiles.Written(library.wschd_save);
        // Saving text that was itself read back must give the same text again.
        var again = Read(days, weeks);
        Assert.Equal(days, TestFiles.Written(again.dschd_save));
        Assert.Equal(weeks, TestFiles.Written(again.wschd_save));
        Assert.Equal(0.5f, again.GetDayScheduleByNumber(1).ScheduleDataPoints[43200].Value);
        Assert.Empty(errors);
    }

    [Fact]
    public void CopiesKeepTheValuesAtTheStartAndEndOfTheDay()
    {
        var home = (DaySchedule)Read(Days, Weeks).GetDayScheduleByName("home");
        // The copy keeps the 00:00 and 24:00 points and all three points in total.
        DaySchedule copy = home.CopySchedule();
        Assert.Equal(1f, copy.ScheduleDataPoints[0].Value);
        Assert.Equal(1f, copy.ScheduleDataPoints[86400].Value);
        Assert.Equal(3, copy.ScheduleDataPoints.Count);
    }

    [Fact]
    public void ReportsMismatchedNumbersAndBadDaySchedules()
    {
        var errors = TestFiles.Errors();
        // The second day schedule claims number 3, and the week's first entry names day schedule
        // 9, which does not exist.
        var library = Read(Days.Replace("  2    2", "  3    2"), Weeks.Replace(" 2 1 1", " 9 1 1"));
        Assert.Equal(new[] { "2 Day-schedule number mis-match: 2", "2 Bad day-schedule: 9" }, errors);
        // The bad entry is saved as 0, and saving reports the week schedule as bad, which adds the
        // third message.
        Assert.Contains("\n 0 1 1 1 1 1 2 2 2 2 2 2", TestFiles.Written(library.wschd_save));
        Assert.Equal("2 Bad week-schedule: week", errors[2]);
    }
}
