/*
 * Writes a limit's points ordered by duration, so the 8-hour point added first still follows the
 * 15-minute one, and 0.00003 is printed as 3e-05.
 */
using ContamBase.nsElements;
using Xunit;

public class LimitTests
{
    [Fact]
    public void WritesItsPointsInOrderOfDuration()
    {
        var limit = new Limit("TLV", "CO");
        var eightHours = new LimitDataPoint("08:00:00", 0.00003f);
        var quarterHour = new LimitDataPoint("00:15:00", 0.0002f);
        limit.LimitDataPoints.Add(eightHours.Duration, eightHours);
        limit.LimitDataPoints.Add(quarterHour.Duration, quarterHour);

        // Line endings follow the platform's newline.
        Assert.Equal("00:15:00 0.0002\r\n08:00:00 3e-05\r\n".Replace("\r\n", System.Environment.NewLine),
            TestFiles.Written(limit.WriteLimitDataPoints));
    }
}
