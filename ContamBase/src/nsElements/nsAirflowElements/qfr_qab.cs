/*
 * Holds an airflow element described by two coefficients, a and b, which are zero at construction
 * under icon 23 and type QF_QAB. Copy duplicates the coefficients along with the name, description
 * and icon.
 */
namespace ContamBase.nsElements.nsAirflowElements
{
    public class qfr_qab : typed_afe
    {
        public float a;
        public float b;

        #region Constructor
        public qfr_qab() : base("", "", 23, enumAfe_type.QF_QAB)
        {
           this.a = this.b = 0;
        }

        public qfr_qab Copy()
        {
           qfr_qab qab = new qfr_qab();

           qab.a = this.a;
           qab.b = this.b;

           qab.Description = this.Description;
           qab.icon = this.icon;
           qab.Name = this.Name;

           return qab;
        }

        #endregion
    }
}
