using System.Linq;

namespace ContamBase.nsUnits
{
	public class FlowPerAreaConverter: UnitConverterBase
	{
        /// <summary>
        /// Converts a value from one unit to another.
        /// cnvrt = 0 uses the base units as the display units.
        /// </summary>
        /// <param name="Value"></param>
        /// <param name="Cnvrt"></param>
        /// <param name="Direction"></param>
        /// <returns></returns>
        public static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
            int cnvrt = Cnvrt;
            switch (Direction)
            {
                // For the reverse direction, codes 1-8 move to 9-16, which hold the inverse
                // factors. For example, code 4 becomes 12.
                case UnitDirection.non_base_to_base: if (cnvrt != 0) { cnvrt += 8; } break;
            }
            switch (cnvrt)
            {
                // Code 0 and any unknown code return Value unchanged in either direction.
                case 0: // kg/sm²		base
                    break;

                case 1:
                    return Value * 1759.8671096345518 * 0.09290304;

                case 2:
                    return Value * 830.5647840531561;

                case 3:
                    return Value / rho20;

                case 4:
                    // Code 4 multiplies by 3600 and divides by rho20, so its inverse at code 12
                    // divides by 3600 and multiplies by rho20.
                    return Value * 3600 / rho20;

                case 5:
                    return Value * 2.204622622 * 0.09290304;

                case 6:
                    return Value * 60 * 1759.8671096345518 * 0.09290304;

                case 7:
                    return Value * 60 * 830.5647840531561; // assume standard dry air

                case 8:
                    return Value * 3600;

                case 9:
                    return Value * 0.0005682247224949029 / 0.09290304; // assume standard dry air

                case 10:
                    return Value * 0.001204; // assume standard dry air

                case 11:
                    return Value * rho20;

                case 12:
                    return Value / 3600 * rho20;

                case 13:
                    return Value * 0.45359237 / 0.09290304;

                case 14:
                    return Value / 60 * 0.0005682247224949029 / 0.09290304;

                case 15:
                    return Value / 60 * 0.001204;

                case 16:
                    return Value / 3600;
            }//switch cnvrt

            return Value;
        }
	}
}
