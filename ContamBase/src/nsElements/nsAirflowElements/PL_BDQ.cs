using System.Xml.Serialization;

namespace ContamBase.nsElements.nsAirflowElements
{
    /// <summary>
    /// Power-Law Flow Element 
    /// (Class of BDQ_AFE)
    /// </summary>
    [XmlInclude(typeof(duct_info))]
    public class pl_bdq : typed_afe
    {
        /// <summary>
        /// Leakage flow coefficient
        /// </summary>
        public float Lam;

        /// <summary>
        /// Turbulent leakage flow coefficient 
        /// </summary>
        public float Cp;

        /// <summary>
        /// Turbulent leakage exponent 
        /// </summary>
        public float xp;

        /// <summary>
        /// Backdraft leakage flow coefficient 
        /// </summary>
        public float Cn;

        /// <summary>
        /// Backdraft leakage exponent 
        /// </summary>
        public float xn;
        public duct_info dd;	// parameters associated with ducts

        /// <summary>
        /// Base icon is 23 and the type is PL_BDQ; the duct form swaps in icon 155, type DD_BDQ and
        /// a new duct_info.
        /// </summary>
        public pl_bdq(bool duct) : 
            base("", "", 23, enumAfe_type.PL_BDQ)
        {
            Cp = .01f;  // default leakage coefficient
            xp = .5f;
            Cn = 1e-4f;
            xn = .5f;
            if (duct) 
            {
                icon = 155;
                Afe_Type = enumAfe_type.DD_BDQ;
                dd = new duct_info();
            }
        }

        public pl_bdq Copy()
        {
            // The duct form is chosen by whether dd exists, so the clone gets the same type and
            // icon before fields are copied.
            pl_bdq clone = new pl_bdq(this.dd != null);
            clone.Cn = Cn;
            clone.Cp = Cp;
            // The duct data is copied separately so the clone does not share the original's
            // duct_info.
            if (dd!=null)
                clone.dd = dd.Copy();
            clone.Description = Description;
            clone.icon = icon;
            clone.Lam = Lam;
            clone.Name = Name;
            clone.xn = xn;
            clone.xp = xp;
            return clone;
        }
    }
}
