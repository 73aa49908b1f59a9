using System;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// The base of the unit converters. Each converter's UnitConvert turns a value in the base
    /// unit into the display unit at an index of its UnitStrings list, or back.
    /// </summary>
    public class UnitConverterBase
    {
        public delegate double UnitConverterFunction(double Value, short Cnvrt, UnitDirection Direction);

        /// <summary>
        /// milli, 1E-3
        /// </summary>
        protected const double m = 1E-3;
        /// <summary>
        /// The density of air at 20 °C, in kg/m³.
        /// </summary>
        protected const double rho20 = 1.204;

        /// <summary>
        /// Multiplies a base value by the factor of its display unit, or divides a display value
        /// by it.
        /// </summary>
        protected static double Scale(double Value, double Factor, UnitDirection Direction)
        {
            return Direction == UnitDirection.non_base_to_base ? Value / Factor : Value * Factor;
        }
    }

    /// <summary>
    /// The base of the converters whose units depend on the species.
    /// </summary>
    public class SpeciesUnitConverterBase : UnitConverterBase
    {
        /// <summary>
        /// The molar volume of a gas at 20 °C and 101325 Pa, in m³/kmol.
        /// </summary>
        protected const double vol20 = 24.04;
        /// <summary>
        /// Avogadro's number, per mol.
        /// </summary>
        protected const double Av = 6.023E23;
    }

    /// <summary>
    /// A Temperature unit converter
    /// </summary>
    public class TemperatureConverter : UnitConverterBase
    {
        /// <summary>
        /// The Main conversion function
        /// </summary>
        /// <param name="Value">The value to be converted</param>
        /// <param name="Cnvrt">the current conversion index.</param>
        /// <param name="Direction">The direction (convert TO or FROM the base unit)</param>
        /// <returns>The converted value.</returns>
        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            // Cases 1-3 convert from the base unit and cases 4-6 are their inverses. Index 0 and
            // unknown indexes pass the value through.
            int num = Cnvrt;

            if (Direction == UnitDirection.non_base_to_base && num != 0)
                num += 3;
            switch (num)
            {
                case 0:
                    return Value;
                case 1:
                    // Temperature difference only, so no 32 offset is applied: 10 K of difference
                    // becomes 18.
                    return Value * 1.8;
                case 2:
                    Value -= 273.15;
                    // Snaps rounding noise near zero to exactly zero, so 273.15 K shows as 0 C.
                    if (Math.Abs(Value) < 0.00001)
                        return 0.0;
                    else
                        return Value;
                case 3:
                    Value = (Value - 273.15) * 1.8 + 32.0;
                    if (Math.Abs(Value) < 0.00002)
                        return 0;
                    else
                        return Value;
                case 4:
                    return Value / 1.8;
                case 5:
                    return Value + 273.15;
                case 6:
                    return ((Value - 32.0) / 1.8 + 273.15);
                default:
                    return Value;
            }
        }
    }

    public class SpeedConverter : UnitConverterBase
    {
        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            int num;

            // Index n converts from the base unit and n + 6 converts back. Case 1 divides by
            // 0.00508 and case 7 multiplies by 0.00508.
            if (Direction == UnitDirection.non_base_to_base && Cnvrt != 0 )
                num = Cnvrt + 6;
            else
                num = Cnvrt + 0;
            switch (num)
            {
                case 0:
                    break;
                case 1:
                    return Value / .00508;
                case 2:
                    return Value * 100;
                case 3:
                    return Value / .44704;
                case 4:
                    return (Value * 3600);
                case 5:
                    return (Value * 3.6);
                case 6:
                    return (Value / 0.5144444);
                case 7:
                    return (Value * .00508);
                case 8:
                    return (Value / 100);
                case 9:
                    return (Value * .44704);
                case 10:
                    return (Value / 3600);
                case 11:
                    return (Value / 3.6);
                case 12:
                    return (Value * 0.5144444);
            }// switch (num)
            return Value;
        }
    }

    /// <summary>
    /// A Heat Gains Converter
    /// </summary>
    public class HeatGainsConverter : UnitConverterBase
    {
        /// <summary>
        /// The Main conversion function for this class
        /// </summary>
        /// <param name="Value">The value to be converted</param>
        /// <param name="Cnvrt">the current conversion index.</param>
        /// <param name="Direction">The direction (convert TO or FROM the base unit)</param>
        /// <returns>The converted value.</returns>
        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            // Only one non-base unit exists, so index 1 maps to its inverse, case 2.
            if (Direction == UnitDirection.non_base_to_base && Cnvrt != 0)
                Cnvrt++;
            switch (Cnvrt)
            {
                case 0: //W to  metric
                    break;
                case 1: //W to imperial
                    return (Value * 3.413 * 0.09290304);
                case 2: //imperial to W
                    return (Value / 3.413 / 0.09290304);
            }
            return Value;
        }
    }

    public class FlowConverter : UnitConverterBase
    {
        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            int num = Cnvrt;
            // Index n converts from the base unit and n + 8 converts back. For example, case 8
            // multiplies by 3600 and case 16 divides by 3600.
            if (Direction == UnitDirection.non_base_to_base && num != 0)
            {
                num += 8;
            }
            switch (num)
            {
                case 0:
                    break;
                case 1:
                    return (Value * 1759.8671096345518);
                case 2:
                    return (Value * 830.5647840531561);
                case 3:
                    return (Value / rho20);
                case 4:
                    return (Value * 3600 / rho20);
                case 5:
                    return (Value * 2.204622622);
                case 6:
                    return (Value * 60 * 1759.8671096345518);
                case 7:
                    return (Value * 60 * 830.5647840531561);
                case 8:
                    return (Value * 3600);
                case 9:
                    return (Value * 0.0005682247224949029);
                case 10:
                    return (Value * 0.001204);
                case 11:
                    return (Value * rho20);
                case 12:
                    return (Value / 3600 * rho20);
                case 13:
                    return (Value * .45359237);
                case 14:
                    return (Value / 60 * 0.0005682247224949029);
                case 15:
                    return (Value / 60 * 0.001204);
                case 16:
                    return (Value / 3600);
            }
            return Value;
        }
        /// <summary>
        /// This function converts from ACH to kg/s.
        /// </summary>
        /// <param name="Value">The ACH value (in 1/h).</param>
        /// <param name="Volume">The zone volume (cu.ft)</param>
        /// <param name="Elevation">The Elevation in meters.</param>
        /// <param name="Temperature">The zone temperature (K).</param>
        /// <returns>The flow rate in kg/s</returns>
        /// <remarks>The FORTRAN code calculates this each time. For our purposes it may be wise to store these values, and just run the calcs when they are dirty.
        /// Leave room for the user to define the Pressure calc conditions though.</remarks>
        public static double ACH_to_kg_per_s(double Value, double Volume, double Elevation, double Temperature)
        {
            // Pressure falls with elevation: at 0 m it is 101325 Pa. Density then follows the
            // ideal gas law with R = 287.055.
            double BaseP = 101325 * Math.Pow(1 - 0.0000225577 * Elevation, 5.2559);
            double Density = BaseP / (287.055 * Temperature);
            double val = Value * Volume * Density / 3600;      // equivalent flow in kg/s
            return val;
        }
        /// <summary>
        /// This function convers a flow rate in kg/s to an ACH
        /// </summary>
        /// <param name="Value">The flow rate value in kg/s</param>
        /// <param name="Volume">The Zone volume</param>
        /// <param name="Elevation">The Elevation in meters</param>
        /// <param name="Temperature">The Zone temperature in Kelvin</param>
        /// <returns>A flow rate in 1/h</returns>
        public static double kg_per_s_to_ACH(double Value, double Volume, double Elevation, double Temperature)
        {
            // Returns early so that zero flow gives zero ACH even if Volume is zero.
            if (Value == 0)
                return 0;
            double BaseP = 101325 * Math.Pow(1 - 0.0000225577 * Elevation, 5.2559);
            double Density = BaseP / (287.055 * Temperature);
            double val = Value / (Volume * Density / 3600);   // equiv. flow in 1/h
            return val;
        }
    }

    /// <summary>
    /// An Area unit converter
    /// </summary>
    public class AreaConverter : UnitConverterBase
    {
        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            int num = Cnvrt;
            // Index n converts from the base unit and n + 6 converts back.
            if (Direction == UnitDirection.non_base_to_base && num != 0)
            {
                num += 6;
            }
            switch (num)
            {
                case 0:
                    break;
                case 1:    //m^2 to ft^2
                    return Value / 9.290304034948349E-2;
                case 2:
                    return Value * 10000;
                case 3:
                    return Value / 9.290304034948349E-2 * 144;
                case 4:
                    return Value * 1000000;
                case 5:
                    return Value * 100;
                case 6:
                    return Value * 1000 * 1000 * 1000 * 1000;
                case 7://ft^2 to m^2
                    return Value * 9.290304034948349E-2;
                case 8:
                    return Value * 9.999999747378752E-5;
                case 9://in^2 to m^2
                    return Value / 144 * 9.290304034948349E-2;
                case 10:
                    return Value * 9.999999974752427E-7;
                case 11:
                    return Value * 0.009999999776482582;
                case 12:
                    return Value * m * m * m * m;
            }// switch (num)
            return Value;
        }
    }
}
