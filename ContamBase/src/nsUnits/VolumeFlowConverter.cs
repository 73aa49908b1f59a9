using System;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Converter to use for volume flow rate unit conversions.
    /// </summary>
    public class VolumeFlowConverter : UnitConverterBase
    {
        /// <summary>
        /// Converts volume flow rates based on the special types defined in the class Units
        /// </summary>
        /// <param name="Value">Number to convert</param>
        /// <param name="Cnvrt">The type of conversion.</param>
        /// <param name="Direction">Specify the direction of conversion</param>
        /// <returns>Converted number</returns>
        public new static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
            // Offset the index of the base units
            int i = Cnvrt;
            // The switch folds both directions into one index: base-to-display uses Cnvrt
            // directly, while display-to-base adds 5, so for example L/s is case 2 outward and
            // case 7 inward.
            if (Direction == UnitDirection.non_base_to_base && i != 0)
            {
                i += 5;
            }
            switch (i)
            {
                // No change
                case 0: // m^3/s
                    // Unit 0 is the base unit and needs no conversion in either direction.
                    break;
                case 1: // cfm
                    return Value * 2118.88;

                case 2: // L/s
                    return Value * 1000;
                case 3: // L/min 
                    return Value * 60000;
                case 4: // m^3/hr
                    return (Value * 3600);
                case 5: // cfh
                    return Value * 60 * 2118.88;
                case 6:
                    return Value / 2118.88;
                case 7:
                    return (Value * m);
                case 8:
                    return (Value / 60000);
                case 9:
                    return (Value / 3600);	// to get "m^3/s"
                case 10:
                    return Value / 60 / 2118.88;
                // An unrecognised index returns Value unchanged rather than failing.
                default:
                    // An invalid unit exists in either the 
                    // base or non-base units index
                    break;
            }

            // this is redundant, but here for good safety;
            return Value;
        }
    }
}
