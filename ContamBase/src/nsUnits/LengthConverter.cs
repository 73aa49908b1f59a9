using System;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Converts a length between m, the base unit, and the units of UnitStrings.Length
    /// (m, ft, cm, in, mm, dm, µm).
    /// </summary>
    public class LengthConverter : UnitConverterBase
    {
        private static readonly double[] factors = { 1, 1 / 0.3048, 100, 1 / 0.0254, 1E3, 10, 1E6 };

        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            return Scale(Value, factors[Cnvrt], Direction);
        }
    }
}
