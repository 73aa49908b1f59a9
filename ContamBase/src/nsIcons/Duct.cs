/*
 * A duct record that refers to two Junction values, jn and jm. It also carries an airflow element,
 * an optional filter, a schedule, a control, a length with its unit code, icon, direction, color
 * and three result values.
 */
using System;
using ContamBase.nsElements.nsAirflowElements;

namespace ContamBase.nsIcons
{
    public class Duct
    {
        public int nr;
        public Int16 flags;
        public Junction jn;
        public Junction jm;
        public typed_afe dfe;
        public Filter fltr;
        public nsElements.WeekSchedule sched;
        public nsControls.baseControl ctrl;
        public float length;
        public Int16 u_l;
        public float sllc;
        public byte icon;
        public Path.path_direction dir;
        public Int16 color;
        public int afp_nr;
        public float PressureDiffResult;
        public float Flow0Result;
        public float Flow1Result;

        /// <summary>
        /// The length and the three result values start at zero.
        /// </summary>
        public Duct()
        {
            length = 0f;
            PressureDiffResult = 0f;
            Flow0Result = 0f;
            Flow1Result = 0f;
        }

        /// <summary>
        /// The junctions, element, schedule and control are assigned directly, while the filter,
        /// when present, goes through fltr.Copy. nr, afp_nr and the three results are not set, so
        /// they keep the new object's defaults.
        /// </summary>
        public Duct Copy()
        {
            Duct d = new Duct();
            d.color = this.color;
            d.ctrl = this.ctrl;
            d.dfe = this.dfe;
            d.dir = this.dir;
            d.flags = this.flags;
            if (this.fltr != null)
                d.fltr = fltr.Copy();
            d.icon = this.icon;
            d.jm = this.jm;
            d.jn = this.jn;
            d.length = this.length;
            d.u_l = this.u_l;
            d.sched = this.sched;
            d.sllc = this.sllc;
            return d;
        }
    }
}
