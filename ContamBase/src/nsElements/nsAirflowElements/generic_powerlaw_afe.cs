using System;

namespace ContamBase.nsElements.nsAirflowElements
{
    /// <summary>
    /// This is the base class for all PL_Leak1_2_3 elements.  It might be factored out into more generic power Law
    /// based elements.
    /// </summary>
    public abstract class generic_powerlaw_afe : typed_afe
    {
        /// <summary>
        /// Constants
        /// </summary>
        protected const float SQRT2 = 1.4142135F;
        protected const float MUAIR = 1.81625E-5F;
        protected const float RHOAIR = 1.2041F;
        protected const float RE_LT = 30;
        protected const float SRHO = 1.097315F;
        protected const float DPTMIN = 1E-10F;

        #region fields

        public float Turb;
        public float Expt;
        #endregion // fields

        #region Properties
        // Defer to derived classes for lambda calculations, since each defines different ways to do this calc.
        protected abstract float setLamCoef();
        /// <summary>
        /// Calculates the flow laminator.  The derived class actually does the calculation
        /// any time it is asked via this property.
        /// </summary>
        public float lam
        {
            get
            {
                return setLamCoef();
            }
        }
        #endregion // Properties

        #region Constructors
        /// <summary>
        /// Default constructor
        /// </summary>
        public generic_powerlaw_afe(short icon, enumAfe_type dtype)
            : base("", "", icon, dtype)
        {
            this.Turb = 0;
            this.Expt = 0.5F;
        }

        /// <summary>
        /// Required for ContamIO to rehydrate base classes.  Should not be used by client code.
        /// </summary>
        protected generic_powerlaw_afe(string name, string desc, short icon, float lam, float turb, float expt,
            enumAfe_type afetype)
            : base(name, desc, icon, afetype)
        {
            this.Turb = turb;
            this.Expt = expt;
        }

        #endregion // Constructors

        #region Methods


        /// <summary>
        /// Returns a turbulent coefficient from the laminar one: laminator = MUAIR*Re*A/D, a length
        /// is solved by raising laminator over Ct times a density term to 1/x, then clamped to
        /// DPTMIN so the final division cannot be by zero.
        /// </summary>
        protected float setLamCoef(float Ct, float x, float A, float D, float Re, int type, string name)
        {
            float turbCoef;
            float laminator;

            float diam = 0F;
            laminator = MUAIR * Re * A / D;
            switch (type)
            {
                case 0:
                    diam = (float)Math.Pow(laminator / (Ct * RHOAIR), 1d / x);
                    break;

                case 1:
                    diam = (float)Math.Pow(laminator / (Ct * SRHO), 1d / x);
                    break;

                case 2:
                    diam = (float)Math.Pow(laminator / Ct, 1d / x);
                    break;

                default:
                    // An unknown type leaves diam at 0, which the clamp below raises to DPTMIN, so
                    // a result is still returned after the error is raised.
                    clsProject.MessagePasser.RaiseError(3, "Invalid equation type: " + type + " element: " + name);
                    break;
            }
            if (diam < DPTMIN)
                diam = DPTMIN;

            turbCoef = MUAIR * laminator / (RHOAIR * diam);
            return turbCoef;
        }

        #endregion // Methods
    }
}
