using System;
using ContamBase.nsElements;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Converts concentrations between kg/kg, the base unit, and the units of the species'
    /// concentration list in UnitStrings, chosen by its GetConcUnitType. The factor of a unit
    /// comes from its label: the amount of species in a kg of it, times the kg of air in the
    /// unit of air.
    /// </summary>
    public class ConcentrationConverter : SpeciesUnitConverterBase
    {
        /// <summary>
        /// The species whose properties are used in the conversions
        /// </summary>
        public static ISpecies SpeciesForConversion;

        public static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
            if (SpeciesForConversion == null) throw new Exception("A species must be set for Concentration Conversions");

            string unit = new UnitStrings().GetByType(SpeciesForConversion.GetConcUnitType())[Cnvrt];
            // ppm and ppb are parts of the volume of air.
            if (unit == "ppm") return Scale(Value, Amount("m³") * rho20 * 1E6, Direction);
            if (unit == "ppb") return Scale(Value, Amount("m³") * rho20 * 1E9, Direction);
            string[] parts = unit.Split('/');
            return Scale(Value, Amount(parts[0]) * AirMass(parts[1]), Direction);
        }

        /// <summary>
        /// The amount of the species in a kg of it.
        /// </summary>
        private static double Amount(string unit)
        {
            ISpecies s = SpeciesForConversion;
            switch (unit)
            {
                case "kg": return 1;
                case "lb": return 1 / 0.45359237;
                case "g": return 1E3;
                case "mg": return 1E6;
                case "μg": return 1E9;
                case "ng": return 1E12;
                case "m³": return vol20 / s.MolecularWeight;
                case "ft³": return vol20 / s.MolecularWeight / 0.028316846592;
                case "L": return 1E3 * vol20 / s.MolecularWeight;
                case "mL": return 1E6 * vol20 / s.MolecularWeight;
                case "μL": return 1E9 * vol20 / s.MolecularWeight;
                case "Bq": return 1E3 * Av * s.DecayRate / s.MolecularWeight;
                case "pCi": return 1E3 * Av * s.DecayRate / s.MolecularWeight / 0.037;
                default: // "#", particles of MeanDiameter at EffectiveDensity
                    return 1 / (0.5235987860702743 * s.MeanDiameter * s.MeanDiameter * s.MeanDiameter * s.EffectiveDensity);
            }
        }

        /// <summary>
        /// The kg of air in the unit of air.
        /// </summary>
        private static double AirMass(string unit)
        {
            switch (unit)
            {
                case "kg": return 1;
                case "lb": return 0.45359237;
                case "m³": return rho20;
                case "ft³": return rho20 * 0.028316846592;
                case "L": return rho20 * 1E-3;
                default: // "cm³"
                    return rho20 * 1E-6;
            }
        }
    }
}
