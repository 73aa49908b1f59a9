using System;
using System.ComponentModel;
using ContamBase.nsUnits;

namespace ContamBase.nsElements.nsAirflowElements
{
    /// <summary>
    /// Definies a powerlaw airflow element which models an orifice
    /// </summary>
    public class pl_orfc : generic_powerlaw_afe // orifice
    {
        /// <summary>
        /// Defines area of the orifice
        /// </summary>
        public float Area;
        /// <summary>
        /// String ID#
        /// @see uar_
        /// </summary>
        public short u_Area;
        /// <summary>
        /// Defines diameter
        /// </summary>
        public float Dia;
        public short u_Dia;
        /// <summary>
        /// Defines orifice coefficient
        /// </summary>
        public float Coef;
        public float Re;
        public duct_info dd;

        public pl_orfc(bool duct) :
            base((short)23, typed_afe.enumAfe_type.PL_ORFC)
        {
            Area = .01f;
            // 0.112838 is the diameter of a circle with an area of 0.01, the default Area.
            Dia = 0.112838f;
            Coef = .6f;
            Re = 30.0f;

            if (duct)
            {
                icon = 155; //always at this icon number
                Afe_Type = typed_afe.enumAfe_type.DD_PLR;
                dd = new duct_info(); //defaults to zeros
            }
        }

        /// <summary>
        /// This method extends the functionality in setLamCoef to include units 
        /// </summary>
        protected override float setLamCoef()
        {
            //unit conversions are done earlier

            Turb = SQRT2 * Coef * Area;
            return setLamCoef(Turb, Expt, Area, Dia, Re, 1, Name);
        }

        /// <summary>
        /// Copies the element and makes it brand new
        /// </summary>
        /// <returns>A brand new duplicate element</returns>
        public new pl_orfc Copy()
        {
            // Passing duct presence restores the duct type and icon, and the duct data is then
            // deep-copied.
            pl_orfc newpl = new pl_orfc(dd != null);
            newpl.Area = Area;
            newpl.u_Area = u_Area;
            newpl.Coef = Coef;
            if (dd != null) newpl.dd = dd.Copy();//only valid for ducts...
            newpl.Description = Description;
            newpl.Dia = Dia;
            newpl.u_Dia = u_Dia;
            newpl.Expt = Expt;
            newpl.icon = icon;
            newpl.Name = Name;
            newpl.Re = Re;
            newpl.Turb = Turb;

            return newpl;
        }
    }
}
