using System;
using System.ComponentModel;
using ContamBase.nsUnits;

namespace ContamBase.nsElements.nsAirflowElements
{
    /// <summary>
    /// This airflow element is a simple leakage element.  Airflow
    /// is specified at given pressures and flow for the element is
    /// updated during solutions.
    /// </summary>
    public class pl_qcn : generic_powerlaw_afe
    {
        public duct_info dd;

        public pl_qcn(bool duct) :
            base((short)23, typed_afe.enumAfe_type.PL_QCN)
        {
            if (duct)
            {
                // Ducted elements always use icon 155 and the duct type, with duct data allocated.
                icon = 155; //always at this icon number
                Afe_Type = typed_afe.enumAfe_type.DD_QCN;
                dd = new duct_info(); //defaults to zeros
            }
        }

        /// <summary>
        /// This method extends the functionality in setLamCoef to include units 
        /// </summary>
        /// <returns></returns>
        protected override float setLamCoef()
        {
            //unit conversions are earlier this changed to make it like other elements
            float B = Convert.ToSingle(0.7759188582115085 * (Turb / 0.6)); //area
            float Re = Convert.ToSingle(Math.Sqrt(B)); //reynold number
            return setLamCoef(Turb, Expt, B, Re, 30.0f, 0, Name);
        }

        /// <summary>
        /// Copies the element in totals with the IDnumber retained 
        /// </summary>
        /// <returns>A brand new duplicate element</returns>
        public new pl_qcn Copy()
        {
            // Passing whether dd is present recreates the duct type and icon, and the duct data is
            // then replaced by a copy.
            pl_qcn newpl = new pl_qcn((dd != null));
            if (dd != null) newpl.dd = dd.Copy();
            newpl.Description = Description;
            newpl.Expt = Expt;
            newpl.icon = icon;
            newpl.Name = Name;
            newpl.Turb = Turb;

            return newpl;
        }
    }
}
