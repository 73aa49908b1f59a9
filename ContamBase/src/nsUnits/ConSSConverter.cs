/*
 * Converts a source or sink value between the base unit and one of 38 other units, using a static
 * species whose molecular weight, decay rate, mean diameter and effective density enter many of
 * the factors. SpeciesForConversion must be assigned before any call, and because it is static
 * every caller shares the one species. UnitConvert chooses a case from the unit index and the
 * direction: cases 1–38 apply the base-to-unit factor, and cases 39–76 apply its reverse.
 */
using System;
using System.Linq;
using ContamBase.nsElements;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// This class performs a conversion to/from a Contaminant units for source and sinks
    /// This class inherits from the Unit Converter base
    /// </summary>
    public class ConSSConverter : SpeciesUnitConverterBase
    {
        /// <summary>
        /// The species whose properties are used in the conversions
        /// </summary>
        public static ISpecies SpeciesForConversion;

        /// <summary>
        /// This is the unit converter specific to ConSS units, it overrides the Unit Convert function
        /// allowing us to just call this method directly.
        /// </summary>
        /// <param name="Value">The value to convert</param>
        /// <param name="Cnvrt">Index into the conversion array to use</param>
        /// <param name="Direction">Direction of the base to non-base conversion</param>
        public new static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
            // index is a working copy, so the direction offset can be added without changing
            // Cnvrt.
            int index = Cnvrt;

            // The check runs before the index is examined, so even index 0 throws when no species
            // is set.
            if (SpeciesForConversion == null) throw new Exception("A species must be set for ConSS Conversions");

            if (Direction == UnitDirection.non_base_to_base)
            {
                // Shifting by 38 moves a unit to its reverse case. For example, index 13 becomes
                // 51, so Value*2.2046*60 going out is matched by Value/2.2046/60 coming back.
                // Index 0 is not shifted, so it passes the value through in both directions.
                if (index != 0) index += 38;
            }

            switch (index)
            {
                // Index 0, and any index with no case, falls to the final return and gives Value
                // unchanged.
                case 0: break; //return as is
                // Cases 12–23 and 24–35 hold the factor of case n, for n from 0 (the identity) to
                // 11, multiplied by 60 and by 3600. So case 13 is case 1 times 60, and case 35 is
                // case 11 times 3600.
                case 1: return Value * 2.2046;
                // Cases 2 and 3 divide by the species' MolecularWeight. A zero there gives
                // infinity or NaN rather than an exception, because double division does not
                // throw.
                case 2: return Value * 1E3 * Av * SpeciesForConversion.DecayRate / SpeciesForConversion.MolecularWeight;
                case 3: return Value * 1E3 * Av * SpeciesForConversion.DecayRate / SpeciesForConversion.MolecularWeight / 0.037;
                case 4: return Value * 1E3;
                case 5: return Value * 1E6;
                case 6: return Value * 1E9;
                case 7: return Value * 1E12;
                // Cases 8–11 multiply vol20 divided by MolecularWeight by 1, 1E3, 1E6 and 1E9.
                case 8: return Value * vol20 / SpeciesForConversion.MolecularWeight;
                case 9: return Value * 1E3 * vol20 / SpeciesForConversion.MolecularWeight;
                case 10: return Value * 1E6 * vol20 / SpeciesForConversion.MolecularWeight;
                case 11: return Value * 1E9 * vol20 / SpeciesForConversion.MolecularWeight;
                case 12: return Value * 60.0;
                case 13: return Value * 2.2046f * 60.0;
                case 14: return Value * 1E3 * Av * SpeciesForConversion.DecayRate / SpeciesForConversion.MolecularWeight * 60.0;
                case 15: return Value * 1E3 * Av * SpeciesForConversion.DecayRate / SpeciesForConversion.MolecularWeight / 0.037 * 60.0;
                case 16: return Value * 1E3 * 60.0;
                case 17: return Value * 1E6 * 60.0;
                case 18: return Value * 1E9 * 60.0;
                case 19: return Value * 1E12 * 60.0;
                case 20: return Value * vol20 / SpeciesForConversion.MolecularWeight * 60.0;
                case 21: return Value * 1E3 * vol20 / SpeciesForConversion.MolecularWeight * 60.0;
                case 22: return Value * 1E6 * vol20 / SpeciesForConversion.MolecularWeight * 60.0;
                case 23: return Value * 1E9 * vol20 / SpeciesForConversion.MolecularWeight * 60.0;
                case 24: return Value * 3600.0;
                case 25: return Value * 2.2046 * 3600.0;
                case 26: return Value * 1E3 * Av * SpeciesForConversion.DecayRate / SpeciesForConversion.MolecularWeight * 3600.0;
                case 27: return Value * 1E3 * Av * SpeciesForConversion.DecayRate / SpeciesForConversion.MolecularWeight * 3600.0 / 0.037;
                case 28: return Value * 1E3 * 3600.0;
                case 29: return Value * 1E6 * 3600.0;
                case 30: return Value * 1E9 * 3600.0;
                case 31: return Value * 1E12 * 3600.0;
                case 32: return Value * vol20 / SpeciesForConversion.MolecularWeight * 3600.0;
                case 33: return Value * 1E3 * vol20 / SpeciesForConversion.MolecularWeight * 3600.0;
                case 34: return Value * 1E6 * vol20 / SpeciesForConversion.MolecularWeight * 3600.0;
                case 35: return Value * 1E9 * vol20 / SpeciesForConversion.MolecularWeight * 3600.0;
                // Cases 36–38 divide by the product of the constant, MeanDiameter cubed and
                // EffectiveDensity, then apply no time factor, 60 or 3600. Cases 74–76 multiply by
                // that same product and divide by the time factor.
                case 36: return Value / (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity);
                case 37: return Value / (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity) * 60.0;
                case 38: return Value / (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity) * 3600.0;
                // Cases 39–76 are the non_base_to_base forms, each reversing the case 38 below it.
                // For example, case 39 divides by 2.2046 where case 1 multiplies.
                case 39: return Value / 2.2046;
                // Cases 40 and 41 use the literal 6.023E26 with DecayRate, so a zero DecayRate
                // gives infinity rather than an exception.
                case 40: return Value * SpeciesForConversion.MolecularWeight / (6.023E26 * SpeciesForConversion.DecayRate);
                case 41: return Value * SpeciesForConversion.MolecularWeight / (6.023E26 * SpeciesForConversion.DecayRate) * 0.037;
                // Cases 42–45 multiply by the inherited m raised to the first through fourth
                // power. These slots reverse the 1E3 to 1E12 factors of cases 4–7.
                case 42: return Value * m;
                case 43: return Value * Math.Pow(m, 2.0);
                case 44: return Value * Math.Pow(m, 3.0);
                case 45: return Value * Math.Pow(m, 4.0);
                case 46: return Value * SpeciesForConversion.MolecularWeight / vol20;
                case 47: return Value * m * SpeciesForConversion.MolecularWeight / vol20;
                case 48: return Value * Math.Pow(m, 2.0) * SpeciesForConversion.MolecularWeight / vol20;
                case 49: return Value * Math.Pow(m, 3.0) * SpeciesForConversion.MolecularWeight / vol20;
                // Cases 50–61 reverse 12–23, and cases 62–73 reverse 24–35. Each divides by 60 or
                // 3600 where its partner multiplies.
                case 50: return Value / 60.0;
                case 51: return Value / 2.2046 / 60.0;
                case 52: return Value * SpeciesForConversion.MolecularWeight / (6.023E26 * SpeciesForConversion.DecayRate) / 60.0;
                case 53: return Value * SpeciesForConversion.MolecularWeight / (6.023E26 * SpeciesForConversion.DecayRate) * 0.037 / 60.0;
                case 54: return Value * m / 60.0;
                case 55: return Value * Math.Pow(m, 2.0) / 60.0;
                case 56: return Value * Math.Pow(m, 3.0) / 60.0;
                case 57: return Value * Math.Pow(m, 4.0) / 60.0;
                case 58: return Value * SpeciesForConversion.MolecularWeight / vol20 / 60.0;
                case 59: return Value * m * SpeciesForConversion.MolecularWeight / vol20 / 60.0;
                case 60: return Value * Math.Pow(m, 2.0) * SpeciesForConversion.MolecularWeight / vol20 / 60.0;
                case 61: return Value * Math.Pow(m, 3.0) * SpeciesForConversion.MolecularWeight / vol20 / 60.0;
                case 62: return Value / 3600.0;
                case 63: return Value / 2.2046 / 3600.0;
                case 64: return Value * SpeciesForConversion.MolecularWeight / (6.023E26 * SpeciesForConversion.DecayRate) / 3600.0;
                case 65: return Value * SpeciesForConversion.MolecularWeight / (6.023E26 * SpeciesForConversion.DecayRate) / 3600.0 * 0.037;
                case 66: return Value * m / 3600.0;
                case 67: return Value * Math.Pow(m, 2.0) / 3600.0;
                case 68: return Value * Math.Pow(m, 3.0) / 3600.0;
                case 69: return Value * Math.Pow(m, 4.0) / 3600.0;
                case 70: return Value * SpeciesForConversion.MolecularWeight / vol20 / 3600.0;
                case 71: return Value * m * SpeciesForConversion.MolecularWeight / vol20 / 3600.0;
                case 72: return Value * Math.Pow(m, 2.0) * SpeciesForConversion.MolecularWeight / vol20 / 3600.0;
                case 73: return Value * Math.Pow(m, 3.0) * SpeciesForConversion.MolecularWeight / vol20 / 3600.0;
                case 74: return Value * (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity);
                case 75: return Value * (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity) / 60.0;
                case 76: return Value * (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity) / 3600.0;
                // Indexes outside 0–76 land here and leave Value unchanged, for example a
                // non_base_to_base call with a Cnvrt of 39 or more.
                default: break;
            }
            return Value;
        }
    }
}
