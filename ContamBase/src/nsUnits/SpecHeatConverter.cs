/*
 * Converts specific-heat values between base units and other units by switching on a unit index,
 * which is shifted for the reverse direction.
 */
namespace ContamBase.nsUnits
{
    public class SpecHeatConverter : UnitConverterBase
    {
       public new static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
           // Offset the index of the base units
           int i = Cnvrt;
           // The shift by 2 sends non-base index 1 to case 3 and index 2 to case 4. Index 0 and
           // unlisted indices return Value unchanged.
           if (Direction == UnitDirection.non_base_to_base && i != 0)
           {
              i += 2;
           }

           switch(i)
           {
            case 0:
              break;
            case 1: // kcal/kg-K
              return Value / 4186.8;
            case 2: // J/g-K
              return Value * m;
            case 3: // J/kg-K
              return Value * 4186.8;
            case 4: // J/g-K
              return Value * 1000;
           }

           return Value;
         }
    }
}
