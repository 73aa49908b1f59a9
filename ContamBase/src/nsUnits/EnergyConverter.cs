namespace ContamBase.nsUnits
{
    public class EnergyConverter : UnitConverterBase
    {
        /// <summary>
        /// Converts Energy/Heat based on the special types defined in the class Units
        /// </summary>
        /// <param name="Value">Number to convert</param>
        /// <param name="Cnvrt">The type of conversion.  See Units.energy_names for mappings</param>
        /// <param name="Direction">Specify the direction of conversion</param>
        /// <returns>Converted number</returns>
        public new static double UnitConvert(double Value, short Cnvrt, UnitDirection Direction)
        {
            // Energy has one non-base unit, so the inward offset is 1: Btu/hr is case 1 outward
            // and case 2 inward, for example 100 W gives 341.3 Btu/hr.
            if (Direction == UnitDirection.non_base_to_base && Cnvrt != 0)
            {
                Cnvrt++;
            }

            switch (Cnvrt)
            {
                // No change
                case 0: // Watts
                    break;

                case 1: // Btu/hr
                    return Value * 3.413;

                case 2:
                    return Value / 3.413;
            }

            // return base Units
            return Value;
        }
    }
}
