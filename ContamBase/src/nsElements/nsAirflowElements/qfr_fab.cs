/*
 * An airflow element with two float coefficients, a and b, both starting at zero, made with the
 * BELL icon and type QF_FAB. Copy carries them over along with name, description and icon.
 */
namespace ContamBase.nsElements.nsAirflowElements
{
    public class qfr_fab : typed_afe
    {
        public float a;
        public float b;

        public qfr_fab()
            : base("", "", (int)icon_nr.BELL, enumAfe_type.QF_FAB)
        {
            a = b = 0;
        }

        public qfr_fab Copy()
        {
            qfr_fab afe = new qfr_fab();
            afe.a = this.a;
            afe.b = this.b;
            afe.Description = this.Description;
            afe.icon = this.icon;
            afe.Name = this.Name;
            return afe;
        }
    }
}
