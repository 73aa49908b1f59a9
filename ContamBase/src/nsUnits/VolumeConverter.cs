using System;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Volume in ContamX is in m^3.
    /// </summary>
    public class VolumeConverter : UnitConverterBase
    {
        public static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
            int n = (int)Cnvrt;

            // Converting toward the base unit shifts codes 1-6 by 6, so code 1 with
            // non_base_to_base takes case 7 and divides by 35.3146667.
            if (Direction == UnitDirection.non_base_to_base && n != 0) n += 6;

            switch (n)
            {
                case 0:                     // nothing to do in base case
                    break;
                case 1:
                    return Value * 35.3146667;
                case 2:
                    return Value * Math.Pow(1000, 2);
                case 3:
                    return Value * 61023.7440576;
                case 4:
                    return Value * Math.Pow(1000, 3);
                case 5:
                    return Value * 1000;
                case 6:
                    return Value * Math.Pow(1000, 6);

                case 7:
                    return Value / 35.3146667;
                case 8:
                    return Value * Math.Pow(m, 2);

                case 9:
                    return Value / 61023.7440576;
                case 10:
                    return Value * Math.Pow(m, 3);

                case 11:
                    return Value * m;
                case 12:
                    return Value * Math.Pow(m, 6);
                default:                    // Should never get here
                    break;
            }

            // Code 0 and any code outside 1-12 return the value unchanged.
            return Value;       // In the base case and cases with invalid input, don't change the value
        }
    }
}
