/*
 * Models a stair as a power-law airflow element whose coefficients come from geometry. setLamCoef
 * turns stair area, height, facade porosity peo and the tread flag into an area S, a turbulent
 * coefficient Turb and a length sqrt(S), and passes them with Expt to the base class.
 */
using System;

namespace ContamBase.nsElements.nsAirflowElements
{
    public class pl_stair : generic_powerlaw_afe
    {
        public float Ht; // Stair height (often max) in meters
        public short u_Ht;
        public float Area; // Stair area in square meters
        public short u_Area;
        public float peo; // Porosity of the facade (0 if no openings in the facade)
        public bool Tread;

        public pl_stair() :
            base(23, enumAfe_type.PL_STAIR)
        {
            Ht = 3;
            Area = (float)12.5;
            Expt = (float).5;
            Tread = false;
        }
        protected override float setLamCoef()
        {
            float S, A;
            if (Tread)
            {
                S = System.Convert.ToSingle(Area * (0.089f * Ht) * (1 - 0.14f * Math.Sqrt(peo)));
            }
            else
            {
                S = System.Convert.ToSingle(Area * (0.083 * Ht) * (1 - 0.24 * Math.Sqrt((float)peo)));
            }

            // With the defaults (area 12.5, height 3), peo 0 and no tread, S = 12.5 * 0.249 =
            // 3.1125, Turb is about 2.641 and A is about 1.764.
            Turb = System.Convert.ToSingle(0.8485281229019165 * S);
            A = System.Convert.ToSingle(Math.Sqrt((float)S));
            
            return base.setLamCoef(Turb, Expt, S, A, 30, 1, Name);
        }
        public pl_stair Copy()
        {
            pl_stair clone = new pl_stair();
            clone.Area = Area;
            clone.u_Area = u_Area;
            clone.Description = Description;
            clone.Expt = Expt;
            clone.Ht = Ht;
            clone.u_Ht = u_Ht;
            clone.icon = icon;
            clone.Name = Name;
            clone.peo = peo;
            clone.Tread = Tread;
            clone.Turb = Turb;
            return clone;
        }

    }
}
