/*
 * Describes a crack airflow element. It adds length, width, depth and a bend count, each with a
 * unit index, to the two coefficients of its base. The constructor seeds the defaults and Copy
 * duplicates the fields.
 */
namespace ContamBase.nsElements.nsAirflowElements
{
    public class qfr_crack : qfr_qab
    {
        public float Length;
        public short u_l;

        public float Width;
        public short u_w;

        public float Depth;
        public short u_d;

        public float nbends;

        public qfr_crack()
            : base()
        {
            Length = 2;
            Width = 0.002f;
            Depth = 0.05f;
            nbends = (float) 2;

            u_w = 4;
            u_d = 2;

            // This runs after the base constructor assigns QF_QAB, so the crack type replaces it;
            // u_l is left at 0.
            Afe_Type = enumAfe_type.QF_CRACK;
        }

        public qfr_crack Copy()
        {
            qfr_crack crack = new qfr_crack();
            crack.a = this.a;
            crack.b = this.b;
            crack.Depth = this.Depth;
            crack.u_d = this.u_d;
            crack.Description = this.Description;
            crack.icon = this.icon;
            crack.Length = this.Length;
            crack.u_l = this.u_l;
            crack.Name = this.Name;
            crack.nbends = nbends;
            crack.Width = this.Width;
            crack.u_w = this.u_w;

            return crack;
        }
    }
}
