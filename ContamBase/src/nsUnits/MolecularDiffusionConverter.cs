using System;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Converts a molecular diffusion coefficient between m²/s, the base unit, and the units of UnitStrings.MolecularDiffusion
    /// (m²/s, ft²/s, cm²/s, ft²/h).
    /// </summary>
    public class MolecularDiffusionConverter : UnitConverterBase
    {
        private static readonly double[] factors = { 1, 1 / 0.09290304, 1E4, 3600 / 0.09290304 };

        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            return Scale(Value, factors[Cnvrt], Direction);
        }
    }
}
