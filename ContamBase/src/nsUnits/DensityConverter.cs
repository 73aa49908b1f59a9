using System;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Converts a density between kg/m³, the base unit, and the units of UnitStrings.Density
    /// (kg/m³, lb/ft³, g/cm³).
    /// </summary>
    public class DensityConverter : UnitConverterBase
    {
        private static readonly double[] factors = { 1, 0.062427960576144611, 1E-3 };

        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            return Scale(Value, factors[Cnvrt], Direction);
        }
    }
}
