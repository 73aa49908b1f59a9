using System;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Converts a duration between s, the base unit, and the units of UnitStrings.Time
    /// (s, min, h).
    /// </summary>
    public class DurationConverter : UnitConverterBase
    {
        private static readonly double[] factors = { 1, 1 / 60.0, 1 / 3600.0 };

        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            return Scale(Value, factors[Cnvrt], Direction);
        }
    }
}
