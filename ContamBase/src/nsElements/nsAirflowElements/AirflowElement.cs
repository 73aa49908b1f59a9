/*
 * Defines three airflow element types that keep their inputs with a unit index for each. The two
 * power-law types turn those inputs into Turb and Expt inside a setLamCoef override and then hand
 * off to the base overload. Each type's Copy builds a fresh instance with constructor defaults and
 * overwrites them field by field, so the copy matches the source without running any calculation.
 */
using System;
using ContamBase.nsControls;

namespace ContamBase.nsElements.nsAirflowElements
{
    #region prosky_bessel
    public class sr_jwa : typed_afe
    {
        public float F0;
        public Int16 u_F0;
        public float P0;
        public Int16 u_P0;
        public float f;
        public sr_jwa()
            : base("", "", 23, enumAfe_type.SR_JWA)
        {
            this.F0 = .02f;
            this.P0 = 0.5f;
            this.f = 0.0001f; // keep small to prevent FP overflow errors
        }
        /// <summary>
        /// Creates a new instance and copies all five fields declared here plus Name, Description
        /// and icon, overwriting the constructor defaults.
        /// </summary>
        public sr_jwa Copy()
        {
            sr_jwa d = new sr_jwa();
            d.F0 = this.F0;
            d.u_F0 = this.u_F0;
            d.f = this.f;
            d.Description = this.Description;
            d.P0 = this.P0;
            d.u_P0 = this.u_P0;
            d.icon = this.icon;
            d.Name = this.Name;
            return d;
        }
    }
    #endregion

    #region powerlaw
    public class pl_test2 : generic_powerlaw_afe
    {
        public float dP1; ///< This is the pressure drop of the first data point
        public float F1; ///< This is the coefficient of the first data point
        public float dP2; ///< The pressure drop of the second data point.
        public float F2; ///< The Coefficient of the second data point
        public Int16 u_dP1;
        public Int16 u_F1;
        public Int16 u_dP2;
        public Int16 u_F2;

        public pl_test2() : base(23, enumAfe_type.PL_TEST2)
        {
            dP1 = 4.0f;
            F1 = 0.019f;
            dP2 = 10.0f;
            F2 = 0.029f;
            Expt = 0.5f;
        }
        #region Overrides
        /// <summary>
        /// Sets the lam and coef
        /// </summary>
        protected override float setLamCoef()
        {
            // The exponent is the slope through the two data points on log-log axes: with the
            // defaults, ln(0.029/0.019)≈0.423 over ln(10/4)≈0.916 gives Expt≈0.46. Equal dP1 and
            // dP2 make the denominator zero.
            Expt = Convert.ToSingle(Math.Log(F2 / F1) / Math.Log(dP2 / dP1));
            // Turb is then fitted so the curve passes through the first data point, so this line
            // must come after the Expt line.
            Turb = Convert.ToSingle(F1 / (1.0973149538040161 * Math.Pow(dP1, Expt)));
            float Cd = Convert.ToSingle(Turb / 0.8485281229019165E0);
            float Area = Convert.ToSingle(Math.Sqrt(Cd));
            return setLamCoef(Turb, Expt, Cd, Area, 30f, 1, Name);
        }
        #endregion
        /// <summary>
        /// Expt and Turb are copied too, so the copy carries the last fitted values without calling
        /// setLamCoef.
        /// </summary>
        public pl_test2 Copy()
        {
            pl_test2 d = new pl_test2();
            d.Description = this.Description;
            d.dP1 = this.dP1;
            d.dP2 = this.dP2;
            d.Expt = this.Expt;
            d.F1 = this.F1;
            d.F2 = this.F2;
            d.u_dP1 = this.u_dP1;
            d.u_dP2 = this.u_dP2;
            d.u_F1 = this.u_F1;
            d.u_F2 = this.u_F2;
            d.icon = this.icon;
            d.Name = this.Name;
            d.Turb = this.Turb;
            return d;
        }
    }
    public class pl_leak : generic_powerlaw_afe
    {
        public float Coef;//powl_leak_single
        public float Pres;
        public Int16 u_Pres;
        public float Area;
        public Int16 u_Area;
        public pl_leak() : base(23, enumAfe_type.PL_LEAK1)
        {
            Area = 0f;
            Pres = 10f;
            u_Pres = 1;
            Expt = .65f;
            Coef = .6f;
            u_Area = 2; //sqft
        }
        protected override float setLamCoef()
        {
            // The pressure factor Pres^(0.5-Expt) is about 0.708 for the defaults Pres=10 and
            // Expt=0.65. With the default Area of zero, Turb is zero.
            Turb = Convert.ToSingle(SQRT2 * Coef * Area * Math.Pow(Pres, .5 - Expt));
            float SqrtArea = Convert.ToSingle(Math.Sqrt(Area));
            // Area and its square root fill the two slots where pl_test2 passes Cd and the square
            // root of Cd.
            return setLamCoef(Turb, Expt, Area, SqrtArea, 30f, 1, Name);
        }
        public pl_leak Copy()
        {
            pl_leak d = new pl_leak();
            d.Area = this.Area;
            d.u_Area = this.u_Area;
            d.Coef = this.Coef;
            d.Description = this.Description;
            d.Expt = this.Expt;
            d.icon = this.icon;
            d.Name = this.Name;
            d.Pres = this.Pres;
            d.u_Pres = this.u_Pres;
            d.Turb = this.Turb;
            return d;
        }
    }
    #endregion
}
