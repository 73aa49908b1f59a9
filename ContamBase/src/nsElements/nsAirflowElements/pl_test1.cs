using System;
using ContamBase.nsUnits;

namespace ContamBase.nsElements.nsAirflowElements
{
    /// <summary>
    /// A powerlaw airflow element that is characterized by differential pressure and a resulting flow
    /// This element is similar to the pl_test/pl_test2 formally defined in Contam 
    /// </summary>
    public class pl_test1 : generic_powerlaw_afe
    {
        public float dP;
        public short u_dP;
        public float Flow;
        public short u_Flow;

        public pl_test1() :
            base((short)23, typed_afe.enumAfe_type.PL_TEST1)
        {
            // The default values give a flow of 0.019 at a pressure difference of 4 with exponent
            // 0.5.
            dP = 4.0f;
            Flow = .019f;
            Expt = .5f;
        }

        /// <summary>
        /// This method extends the functionality in setLamCoef to include units 
        /// </summary>
        protected override float setLamCoef()
        {
            // Solves Flow = C * Turb * dP^Expt for Turb, with C = 1.0973149538040161. Example:
            // Flow 0.019, dP 4, Expt 0.5 gives 0.019 / (1.0973 * 2), which is about 0.00866.
            Turb = Convert.ToSingle(Flow / (1.0973149538040161 * Math.Pow(dP, Expt)));
            // B is derived from Turb and its square root is passed as Re, along with the fixed 30
            // and flag 1.
            float B = Convert.ToSingle(Turb / 0.8485281229019165);
            float Re = Convert.ToSingle(Math.Sqrt(B));
            return setLamCoef(Turb, Expt, B, Re, 30.0f, 1, Name);

        }

        /// <summary>
        /// Copies the element and makes it brand new
        /// </summary>
        /// <returns>A brand new duplicate element</returns>
        public new pl_test1 Copy()
        {
            pl_test1 newpl = new pl_test1();

            newpl.Description = Description;
            newpl.dP = dP;
            newpl.u_dP = u_dP;
            newpl.Expt = Expt;
            newpl.Flow = Flow;
            newpl.u_Flow = u_Flow;
            newpl.icon = icon;
            newpl.Name = Name;
            newpl.Turb = Turb;

            return newpl;
        }
    }
}
