/*
 * Writes weather text to a temporary file and reads it with Weather.ReadWeatherFile, which returns
 * false when the file loads and true when it refuses it. The shared header gives the file type
 * line, a description, a date range and one record per day.
 */
using System.Linq;
using ContamBase;
using Xunit;

public class WeatherTests
{
    /// <summary>
    /// In each day record, the second field is read as the day of the week.
    /// </summary>
    const string Header = "WeatherFile ContamW 2.0\nTwo days\n1/1 1/2\n1/1 1 1 0 283.15\n1/2 2 1 0 283.15\n";

    [Fact]
    public void ReadsEveryWeatherRecord()
    {
        var weather = new Weather();
        string file = TestFiles.Temp(".wth", Header +
            "1/1 00:00:00 273.15 101325 2 90 0.004 0 0 263 0 0\n" +
            "1/1 12:00:00 278.15 101300 3 180 0.005 400 600 265 0 0\n" +
            "1/2 00:00:00 274.15 101325 1 270 0.004 0 0 263 1 0\n" +
            "1/2 12:00:00 280.15 101200 4 0 0.006 500 700 266 0 1\n");

        Assert.False(weather.ReadWeatherFile(file));
        Assert.Equal("Two days", weather.Description);
        Assert.Equal(2, weather.DaysInFile);
        Assert.Equal(2, weather.DateRecords[1].DayOfWeek);
        Assert.Equal(4, weather.WeatherRecords.Count);
        var last = weather.WeatherRecords.Last();
        // Date 1/2 is stored as day 2, and 12:00:00 is stored as 43200 seconds.
        Assert.Equal(2, last.Date);
        Assert.Equal(43200, last.Time);
        Assert.Equal(280.15f, last.Temperature);
        Assert.Equal(1f, last.SnowIndicator);
    }

    [Fact]
    public void RefusesOtherFilesAndBadRecords()
    {
        // A file whose first word names another kind of file is refused.
        Assert.True(new Weather().ReadWeatherFile(TestFiles.Temp(".wth", "SpeciesFile ContamW 2.0\n")));
        // A record with a word where a number belongs makes the read fail.
        Assert.True(new Weather().ReadWeatherFile(TestFiles.Temp(".wth", Header + "1/1 00:00:00 warm\n")));
    }
}
