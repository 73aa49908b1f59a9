/*
 * An airflow element with a roughness and its unit code, a lam value and a duct_info record,
 * created with icon 155 and type DD_DWC.
 */
using System;

namespace ContamBase.nsElements.nsAirflowElements
{
    public class dd_dwc : typed_afe
    {
        public float rough;
        public Int16 u_rough;

        public float lam;
        public duct_info dd;
        /// <summary>
        /// Roughness divided by the duct's hdia. With rough 0.00009 and hdia 0.1 this gives 0.0009.
        /// The constructor always creates dd, so it is non-null unless it is replaced later.
        /// </summary>
        public float ed
        {
            get { return rough / dd.hdia; }
        }

        public dd_dwc() : base("", "", 155, enumAfe_type.DD_DWC)
        {
            this.rough = .000090f;
            dd = new duct_info();
        }

        public dd_dwc Copy()
        {
            dd_dwc afe = new dd_dwc();
            afe.dd = this.dd.Copy();
            afe.Description = this.Description;
            afe.icon = this.icon;
            afe.lam = this.lam;
            afe.Name = this.Name;
            afe.rough = this.rough;
            afe.u_rough = this.u_rough;
            return afe;
        }
    }
}
