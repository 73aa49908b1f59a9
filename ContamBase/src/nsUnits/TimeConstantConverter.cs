namespace ContamBase.nsUnits
{
    public class TimeConstantConverter : UnitConverterBase
    {
        public static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
            int n = (int)Cnvrt;

            // Converting toward the base unit shifts codes 1-4 to the dividing cases 5-8, so code
            // 2 with non_base_to_base takes case 6 and divides by 3600.
            if (Direction == UnitDirection.non_base_to_base && n != 0) n += 4;

            switch (n)
            {
                case 0:                     // nothing to do in base case
                    break;
                case 1:                     // min->s
                    return Value * 60;
                case 2:                     // hr->s
                    return Value * 3600;
                case 3:                     // day->s
                    return Value * 86400;
                case 4:                     // year->s
                    return Value * 86400 * 365.2422;

                case 5:                     // s->min
                    return Value / 60;
                case 6:                     // s->hr
                    return Value / 3600;
                case 7:                     // s->day
                    return Value / 86400;
                case 8:                     // s->year
                    return Value / (86400 * 365.2422);
                default:                    // Should never get here
                    break;
            }

            // Code 0 and any code outside 1-8 return the value unchanged instead of failing.
            return Value;       // In the base case and cases with invalid input, don't change the value
        }
    }
}
