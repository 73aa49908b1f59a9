/*
 * Converts Mass2 values between kg, the base unit, and lb, g or particle counts. Forward codes 0
 * to 3 turn kg into the display unit. non_base_to_base raises any nonzero code by 3 to the inverse
 * base_ case, so 1 (lb) becomes 4 (base_lb).
 */
using System;
using System.Linq;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// The Mass2 units; base_X converts X back to kg, 3 above it.
    /// </summary>
    public enum MassConv { kg, lb, g, particles, base_lb, base_g, base_p }

    public class Mass2Converter : SpeciesUnitConverterBase
    {
        public static nsElements.ISpecies SpeciesForConversion;

        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {

            int c = (int)Cnvrt;

            // Every conversion needs a species, even kg, lb and g, which never read it; this check
            // throws before any case runs.
            if (SpeciesForConversion == null)
            {
                throw new Exception("A species must be set for Mass2 Conversions");
            }

            // This little bit of Magic converts from displayUnit to BaseUnit if the UnitDirection is set to non_base_to_base (displayunit)
            if (Direction == UnitDirection.non_base_to_base && c != 0)
                c = c + 3;

            switch (c)
            {
                case (int)MassConv.kg:
                    return Value;

                case (int)MassConv.lb: //1
                    // A pound is 0.45359237 kg, so 1 kg gives about 2.2046 lb, and base_lb
                    // multiplies back by the same factor.
                    return Value / 0.45359237;
                case (int)MassConv.g: //2
                    return Value * 1E3;
                case (int)MassConv.particles: //3
                    return Value / (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity);




                case (int)MassConv.base_lb: //4
                    return Value * 0.45359237;
                case (int)MassConv.base_g: //5
                    return Value * m;
                case (int)MassConv.base_p:
                    return Value * (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity);

            }

            // Codes without a case, such as 9, or 5 after the shift to 8, come back unchanged.
            return Value;
        }

    }
}
