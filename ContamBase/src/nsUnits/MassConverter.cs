using System;
using System.Linq;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// This class performs unit conversion on a mass based unit
    /// further, this class inherits from the generic unit converter
    /// </summary>
    public class MassConverter : UnitConverterBase
    {
        /// <summary>
        /// This is the unit converter specific to masses, it overrides the Unit Convert function
        /// allowing us to just call this method directly.
        /// </summary>
        /// <param name="Value">The value to convert from</param>
        /// <param name="Cnvrt">The index into the conversion array to select the unit conversion</param>
        /// <param name="Direction">Direction of the base to unit conversion</param>
        public new static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
            int index = Cnvrt;

            if (Direction == UnitDirection.non_base_to_base)
            {
                // Non-base to base conversions start at index 3, two places after the base to
                // non-base cases 1 and 2, so shifting by two selects the inverse; index 0 is
                // always passed through.
                if (index != 0) index += 2;
            }

            switch (index)
            {
                case 0: break; //This returns just the value or passthrough
                // Pounds and kilograms are related by the exact factor 0.45359237.
                case 1: return Value / 0.45359237;
                case 2: return Value * 1E3;
                case 3: return Value * 0.45359237;
                case 4: return Value * m;
                default: break;
            }

            return Value;
        }
    }
}
