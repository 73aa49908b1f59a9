/*
 * A qfr_qab element that adds two test pairs, dP1 with F1 and dP2 with F2, each with unit codes.
 * They default to 4 and 0.019, then 10 and 0.029.
 */
using System;

namespace ContamBase.nsElements.nsAirflowElements
{
    public class qfr_test2 : qfr_qab
    {
        public float dP1;
        public Int16 u_dP1;
        public float F1;
        public Int16 u_F1;
        public float dP2;
        public Int16 u_dP2;
        public float F2;
        public Int16 u_F2;
        public qfr_test2()
        {
            dP1 = 4;
            F1 = 0.019f;
            dP2 = 10f;
            F2 = .029f;
            // The base constructor runs first, so this line overwrites the type it set with
            // QF_TEST2.
            this.Afe_Type = typed_afe.enumAfe_type.QF_TEST2;
        }

        /// <summary>
        /// This hides the base Copy with new, so a call made through a qfr_qab reference runs the
        /// base version, not this one.
        /// </summary>
        public new qfr_test2 Copy()
        {
            qfr_test2 af = new qfr_test2();
            af.a = this.a;
            af.b = this.b;
            af.Description = this.Description;
            af.dP1 = dP1;
            af.dP2 = dP2;
            af.F1 = F1;
            af.F2 = F2;
            af.u_dP1 = u_dP1;
            af.u_dP2 = u_dP2;
            af.u_F1 = u_F1;
            af.u_F2 = u_F2;
            af.icon = icon;
            af.Name = Name;
            return af;
        }
    }
}
