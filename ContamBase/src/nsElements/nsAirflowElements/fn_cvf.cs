/*
 * An airflow element with a Flow value (default 1) and its unit code. It is built either in a
 * plain form or, when constructed with true, in a ducted form with the FN_BOX icon, type DD_CVF
 * and a duct_info record.
 */
using System;

namespace ContamBase.nsElements.nsAirflowElements
{
    public class fn_cvf : typed_afe
    {
        public float Flow;
        public Int16 u_Flow;

        public duct_info dd; // can be null

        public fn_cvf(bool duct) : base("", "", (int)icon_nr.BOX, enumAfe_type.FN_CVF)
        {
            Flow = 1f;

            if (duct)
            {
                icon = (int)icon_nr.FN_BOX;
                Afe_Type = enumAfe_type.DD_CVF;
                dd = new duct_info();
            }
        }

        public fn_cvf Copy()
        {
            // Passing dd != null rebuilds the same form, so the type and icon already match before
            // the fields are copied. dd is replaced by a copy only when this element has one.
            fn_cvf fn = new fn_cvf(dd != null);

            if (dd != null)
                fn.dd = dd.Copy();

            fn.Description = this.Description;
            fn.Flow = this.Flow;
            fn.u_Flow = this.u_Flow;
            fn.icon = this.icon;
            fn.Name = this.Name;

            return fn;
        }
    }
}
