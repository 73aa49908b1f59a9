/*
 * Converts day-of-year numbers to and from their text forms, and seconds of the day to and from
 * hh:mm:ss text, then feeds in values these converters must refuse.
 */
using System;
using ContamBase.nsDate;
using ContamBase.nsTime;
using Xunit;

public class DateTimeTests
{
    [Fact]
    public void DatesConvertBothWays()
    {
        // Day 60 is 3/1 because January and February take 31 + 28 days; the calendar has no 29
        // February, so 2/29 below throws.
        Assert.Equal("3/1", DateUtilities.IntDateXToStringDateX(60));
        Assert.Equal(60, DateUtilities.StringDateXToIntDateX("3/1"));
        Assert.Equal("Mar01", DateUtilities.IntDateToStringDate(60));
        // Parsing returns the text ok and gives the day through the out parameter, even though
        // case and spacing differ from the written form Mar01.
        Assert.Equal("ok", DateUtilities.StringDateToIntDate("mar 1", out short day));
        Assert.Equal(60, day);
    }

    [Fact]
    public void InvalidDatesAreRefused()
    {
        Assert.Throws<Exception>(() => DateUtilities.StringDateXToIntDateX("2/29"));
        // The failed parse sets day to 1.
        Assert.StartsWith("Invalid date", DateUtilities.StringDateToIntDate("Feb 30", out short day));
        Assert.Equal(1, day);
    }

    [Fact]
    public void TimesConvertBothWays()
    {
        // 3725 = 3600 + 2 × 60 + 5.
        Assert.Equal("01:02:05", TimeUtilities.IntTimeToStringTime(3725));
        Assert.Equal(3725, TimeUtilities.StringTimeToIntTime("01:02:05"));
        // 24:00:00 closes a day and is valid; a second later is not, and a time without two-digit
        // fields yields -1.
        Assert.True(TimeUtilities.ValidateTimeString("24:00:00"));
        Assert.Contains("01:30:00", TimeUtilities.ListPossibleTimes("0130"));
    }

    [Fact]
    public void InvalidTimesAreRefused()
    {
        Assert.Equal(-1, TimeUtilities.StringTimeToIntTime("1:2"));
        Assert.False(TimeUtilities.ValidateTimeString("24:00:01"));
    }
}
