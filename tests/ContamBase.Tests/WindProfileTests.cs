/*
 * Reads wind pressure profiles from text with wind_read, checks the lookups and fitted
 * coefficients, and checks that saving the read profiles and then reading and saving them again
 * gives the same text. Errors reach the static message passer, and TestFiles.Errors captures them
 * in a list.
 */
using ContamBase;
using ContamBase.nsElements;
using Xunit;

public class WindProfileTests
{
    const string Points = "0 0.6\n90 -0.3\n180 -0.5\n270 -0.2\n360 0.6\n";
    /// <summary>
    /// Each profile header gives a number, a point count, a type and a name, followed by a
    /// description line and the angle and coefficient points. A -999 line ends the section.
    /// </summary>
    const string Profiles = "3 ! wind pressure profiles:\n" +
        "1 5 1 linear\nlinear profile\n" + Points +
        "2 5 2 spline\nspline profile\n" + Points +
        "3 5 3 trig\ntrigonometric profile\n" + Points + "-999\n";

    static clswinddatarary Read(string text)
    {
        var winds = new clswinddatarary();
        winds.wind_read(TestFiles.Reader(text));
        return winds;
    }

    [Fact]
    public void ReadsFitsLooksUpAndSavesProfiles()
    {
        var errors = TestFiles.Errors();
        var winds = Read(Profiles);

        Assert.Equal(3, winds.NumberOfWPProfiles);
        // At one of the listed angles, the lookup returns that point's coefficient exactly.
        Assert.Equal(-0.5f, winds.GetWPProfileByName("linear").FindCoefByAngle(180));
        Assert.Equal(2, winds.GetWPProfileNumberByName("spline"));

        // the fitted spline's slope is continuous at every point, the last joining the first
        WindPressureProfile spline = winds.GetWPProfileByNumber(2);
        Assert.Equal(2, spline.type);
        for (int k = 0; k < 4; k++)
        {
            // a[k,0] holds each point's angle, so h is the width of segment k.
            float h = spline.a[k + 1, 0] - spline.a[k, 0];
            // This is the derivative of the cubic at the end of segment k. For k = 3, (k + 1) % 4
            // compares it with the first segment's slope, so the curve joins up again at 360
            // degrees.
            float slopeAtEnd = spline.a[k, 2] + 2 * spline.a[k, 3] * h + 3 * spline.a[k, 4] * h * h;
            Assert.Equal(spline.a[(k + 1) % 4, 2], slopeAtEnd, 4);
        }

        // The trigonometric fit keeps four coefficients, compared within 1e-6.
        Assert.Equal(new[] { 0.1f, 1.1f, -0.5f, -0.1f }, winds.GetWPProfileByName("trig").cp, new FloatComparer());

        string saved = TestFiles.Written(winds.wind_save);
        // Reading the saved text and saving it again must reproduce it exactly.
        Assert.Equal(saved, TestFiles.Written(Read(saved).wind_save));
        Assert.Empty(errors);
    }

    [Fact]
    public void FitsWithTooFewPointsFallBackToLinear()
    {
        var errors = TestFiles.Errors();
        // Each profile has only two points.
        var winds = Read("2\n1 2 2 short\n\n0 0.5\n360 0.5\n2 2 3 trig\n\n0 0.5\n360 0.5\n-999\n");
        Assert.Equal(1, winds.GetWPProfileByNumber(1).type);
        Assert.Equal(1, winds.GetWPProfileByNumber(2).type);
        // Both profiles become linear, but only the spline logs an error, at severity 2. The
        // trigonometric fallback logs nothing.
        Assert.Equal(new[] { "2 too few data points for spline" }, errors);
    }

    class FloatComparer : System.Collections.Generic.IEqualityComparer<float>
    {
        public bool Equals(float x, float y) => System.Math.Abs(x - y) < 1e-6;
        /// <summary>
        /// A constant hash keeps floats that compare equal within the tolerance from disagreeing on
        /// their hash.
        /// </summary>
        public int GetHashCode(float f) => 0;
    }
}
