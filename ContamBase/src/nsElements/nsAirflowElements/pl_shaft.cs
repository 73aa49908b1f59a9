using System;
using System.ComponentModel;
using ContamBase.nsUnits;
namespace ContamBase.nsElements.nsAirflowElements
{
    /// <summary>
    /// Defines a powerlaw airflow element which resembles a vertical shaft
    /// </summary>
    public class pl_shaft : generic_powerlaw_afe
    {
        /// <summary>
        /// Defines height in meters
        /// </summary>
        public float Ht;
        public short u_Ht;
        /// <summary>
        /// Defines the cross sectional area
        /// </summary>
        public float Area;
        public short u_Area;
        /// <summary>
        /// Defines the perimeter
        /// </summary>
        public float Perim;
        public short u_Perim;
        /// <summary>
        /// Defines the roughness (hydraulic)
        /// </summary>
        public float Rough;
        public short u_Rough;

        public pl_shaft()
            : base((short)23, typed_afe.enumAfe_type.PL_SHAFT)
        {
            Ht = 0.0f;
            Area = 6.0f;
            Perim = 10f;
            Rough = .1f;
            Expt = .5f;
        }

        /// <summary>
        /// Calculates the friction factor f for liquids flowing in a pipe
        /// </summary>
        /// <param name="ed">The realtive roughness</param>
        /// <param name="Re">The reynolds number</param>
        /// <param name="f">The friction factor</param>
        internal static double ffdwc(double ed, double Re, double f)
        {
            double ert; double slr, tslr, tm, ame;
            double at = 0.868589;
            double ata = 0.000010;

            // Above Re 2300 the turbulent formulas apply; below it the laminar 64/Re is used.
            if (Re > 2300)
            {
                /* Swamee and Jain */
                if (ed > 0.0000001)
                {
                    slr = 2.51 / Re;
                    tslr = ed / 3.7;
                    /*assume wide open pipes */
                    if (f <= 0)
                    {
                        // With no previous guess, iteration starts from the fully rough value
                        // -0.868589 * ln(ed/3.7).
                        ame = -at * Math.Log(tslr);
                    }
                    else
                    {
                        ame = 1.0 / Math.Sqrt(f);
                    }
                    do
                    {
                        // This is a Newton step on the Colebrook form, with 1/sqrt(f) as the
                        // unknown and 0.868589 as 2/ln10; it repeats until the relative step is at
                        // most 1E-5.
                        tm = (ame + (at * Math.Log(tslr + ame * slr))) / (1.0 + (at * slr / (tslr + ame * slr)));
                        ame = ame - tm;
                    } while (Math.Abs(tm / ame) > ata);
                    f = 1.0 / (ame * ame);
                }
                else if (Re < 100000)
                {
                    // For smooth pipes, Blasius is used below Re 100000 and a power fit is used
                    // above it.
                    f = 0.3164 / Math.Pow(Re, .25);
                }
                else
                {
                    f = 0.0032 + 0.221 / Math.Pow(Re, 0.237);
                }
                // From 2300 to 3500 the result blends linearly between laminar and turbulent
                // values over the 1200-wide band. Example: at Re 2900 each value is weighted half.
                if (Re < 3500.0)
                {
                    ert = 64 / Re * (3500 - Re) + f * (Re - 2300);
                    f = ert / 1200;
                }
            }
            else
            {
                f = 64 / Re;
            }
            return f;
        }


        /// <summary>
        /// This method extends the functionality in setLamCoef to include units 
        /// </summary>
        protected override float setLamCoef()
        {
            //unit conversions are done earlier

            float de = 4.0f * Area / Perim; //diameter Dh = 4A/P
            // Perim must be nonzero, otherwise de and everything derived from it become infinite
            // or NaN.
            float rd = Rough / de; //normalized roughness
            float Re = 4000.0f; //reynolds number
            float vel = MUAIR * Re / (RHOAIR * de); //u = mu*Re / (p*Dh)
            float m = RHOAIR * vel * Area; //mass flow
            // Passing 0 starts the iteration from the fully rough guess, and the result seeds the
            // Re*10 solve below.
            float f = Convert.ToSingle(ffdwc(rd, Re, 0)); //friction factor @ Re
            float dp = 0.5f * f * (Ht / de) * RHOAIR * vel * vel; //dp @ Re

            // Re and velocity are scaled together so that flow and dp are found at a second point
            // for the power-law fit.
            Re *= 10.0f; //reynolds number
            vel *= 10.0f; //velocity

            float m10 = RHOAIR * vel * Area; //mflow @ Re*10
            f = Convert.ToSingle(ffdwc(rd, Re, f)); //FF @ Re*10
            float dp10 = 0.5f * f * (Ht / de) * RHOAIR * vel * vel; //dP @ Re*10

            // Re is reset to 1000 before setLamCoef receives it.
            Re = 1000.0f; //reynolds number

            // The exponent is the slope of ln(m) against ln(dp) between the two points. Ht of 0
            // makes both dp values 0, which gives a NaN result.
            Expt = Convert.ToSingle(Math.Log(m10 / m) / Math.Log(dp10 / dp)); //flow exponent
            Turb = Convert.ToSingle(m / (1.0973149538040161 * Math.Pow(dp, Expt))); //flow coefficient
            return setLamCoef(Turb, Expt, Area, de, Re, 1, Name);
        }

        /// <summary>
        /// Copies the element and makes it brand new
        /// </summary>
        /// <returns>A brand new duplicate element</returns>
        public new pl_shaft Copy()
        {
            pl_shaft newpl = new pl_shaft();
            newpl.Area = Area;
            newpl.u_Area = u_Area;
            newpl.Description = Description;
            newpl.Expt = Expt;
            newpl.Ht = Ht;
            newpl.u_Ht = u_Ht;
            newpl.icon = icon;
            newpl.Name = Name;
            newpl.Perim = Perim;
            newpl.u_Perim = u_Perim;
            newpl.Rough = Rough;
            newpl.u_Rough = u_Rough;
            newpl.Turb = Turb;

            return newpl;
        }
    }
}
