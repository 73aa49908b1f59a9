/*
 * Models a fan airflow element on the power-law base. The constructor sets a default area and
 * offset, and for a duct fan it also switches the icon and element type and attaches duct data.
 * The laminar coefficient is recomputed from Sarea on each request, and Copy builds an independent
 * duplicate.
 */
using System;
using System.Collections.Generic;

namespace ContamBase.nsElements.nsAirflowElements
{
   public class fn_fan : generic_powerlaw_afe
   {
        #region Fields
        public float rdens;
        public float fdf;
        public float sop;
        public float off;
        public float[] fpc;

        public float Sarea;
        public short u_Sarea;
        public List<fan_pt> Points;
        public duct_info dd;
        #endregion

        #region Constructor
        public fn_fan(bool duct)
            : base(28, enumAfe_type.FN_FAN)
        {
            Sarea = (float)0.010;
            off = (float)0.10;
            fpc = new float[4];

            if (duct)
            {
                icon = 155;
                Afe_Type = enumAfe_type.DD_FAN;
                dd = new duct_info();
            }
        }
        #endregion

        #region Calculations
        /// <summary>
        /// Calculates the flow lamininator coefficient for this fan.
        /// </summary>
        /// <returns></returns>
        protected override float setLamCoef()
        {
            // This is re calculated every time, which could become a performance issue.
            float Diam = Convert.ToSingle(Math.Sqrt(Sarea));

            // Each call overwrites Turb and rdens, so reading the base lam property resets them.
            // With the default Sarea of 0.01, Diam is 0.1, Turb is about 0.00849, Lam is about
            // 1.51e-4, XCoeff is about 3.8e-4 and the result is about 7.2e-6.
            Turb = 0.84852815F * Sarea;
            float Lam = 0.00181625F * Sarea / (RHOAIR * Diam);
            float XCoeff = SRHO * Lam / (float)Turb;
            XCoeff *= XCoeff;

            // The floor keeps the final division away from zero.
            if (XCoeff < DPTMIN)
            {
                XCoeff = DPTMIN;
            }

            rdens = RHOAIR;

            return (MUAIR * Lam / XCoeff);
        }
        #endregion

        public fn_fan Copy()
        {
            // Passing dd != null recreates the duct flag, so the copy gets the same element type.
            // Duct data and each fan point are copied through their own Copy, and Points stays
            // null when the source has none.
            fn_fan fan = new fn_fan(dd != null);

            if (dd != null)
            {
                fan.dd = dd.Copy();
            }

            fan.Description = Description;
            fan.Expt = Expt;
            fan.fdf = fdf;

            fan.fpc = new float[4];
            for (int i = 0; i < 4; i++)
            {
                fan.fpc[i] = fpc[i];
            }

            fan.icon = icon;
            fan.Name = Name;
            fan.off = off;

            if (Points != null)
            {
                fan.Points = new List<fan_pt>();
                foreach (fan_pt pt in Points)
                {
                    fan.Points.Add(pt.Copy());
                }
            }

            fan.rdens = rdens;
            fan.Sarea = Sarea;
            fan.u_Sarea = u_Sarea;
            fan.sop = sop;
            fan.Turb = Turb;

            return fan;
        }
    }
}
