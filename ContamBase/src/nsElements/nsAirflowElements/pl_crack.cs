using System;

using ContamBase.nsElements.nsAirflowElements;

namespace ContamBase.nsElements.nsAirflowElements
{
    /// <summary>
    /// Class for Power Law Crack element
    /// </summary>
    public class pl_crack : generic_powerlaw_afe
    {
        /// <summary>
        /// Crack Length (between zero (0) and 50m)
        /// </summary>
        public float Length;

        /// <summary>
        /// Crack length units
        /// </summary>
        public short u_l;

        /// <summary>
        /// Crack Width (between zero (0) and 0.01m)
        /// </summary>
        public float Width;

        /// <summary>
        /// Crack width units
        /// </summary>
        public short u_w;

        /// <summary>
        /// Default constructor.
        /// </summary>
        public pl_crack()
            : base(23, typed_afe.enumAfe_type.PL_CRACK)
        {
            // Expt is set here, but setLamCoef recomputes it from Width, so this starting value
            // does not last.
            Length = 2;
            Width = 0.002F;
            Expt = 0.5F;
            u_w = 4;
        }

        /// <summary>
        /// Flow Coefficient and Flow Exponent calculations for Power Law Crack
        /// </summary>
        /// <returns>Laminar flow coefficient</returns>
        protected override float setLamCoef()
        {
            // The exponent moves from 1 for a vanishing width toward 0.5 for wide cracks. With the
            // default width of 0.002 m: 0.5 + 0.5·e^-1 ≈ 0.684.
            Expt = (float)(0.5 + (0.5 * Math.Exp(-500 * Width)));
            // Turb uses the Expt just computed, so these two lines must stay in this order.
            Turb = (float)(SRHO * Length * 0.0097 * Math.Pow(0.0092, Expt));
            
            float Area = Width * Length;
            // Hydraulic diameter is 4·Area/perimeter with perimeter 2(L+W). For 2 m × 0.002 m:
            // 2·0.004/2.002 ≈ 0.004 m.
            float HydraulicDiameter = (float)(2 * Area / (Length + Width));

            return base.setLamCoef(Turb, Expt, Area, HydraulicDiameter, 30, 1, Name);
        }

        /// <summary>
        /// Create a copy of this airflow element.
        /// </summary>
        /// <returns>An identical copy of this airflow element.</returns>
        public pl_crack Copy()
        {
            // Expt and Turb are copied as they stand. They only change again when setLamCoef runs.
            var newAfe = new pl_crack { Description = this.Description, Expt = this.Expt, icon = this.icon,
                Length = this.Length, u_l = this.u_l, Name = this.Name, Turb = this.Turb, Width = this.Width, u_w = this.u_w};
            return newAfe;
        }
    }
}
