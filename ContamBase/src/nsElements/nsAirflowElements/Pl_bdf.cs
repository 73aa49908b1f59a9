using ContamBase.nsElements;
using ContamBase.nsElements.nsAirflowElements;

namespace ContamBase.nsElements.nsAirflowElements
{
	public class pl_bdf: typed_afe
	{
        //BDF power law coefficient and exponent, not used
		public float Lam;

		// Laminar coefficient between zones, for small flows positive air flow
		public  float Cp;

		// Laminar exponent between zones
		public float xp;

		// Laminar coefficient between zones, for small flows negative air flow
		public float Cn;

		// Laminar exponent between zones
		public float xn;

		public duct_info dd;

		/// <summary>
		/// With duct set to true, the icon and element type become the duct form and duct
		/// dimensions are created.
		/// </summary>
		public pl_bdf(bool duct):base("", "", 23, typed_afe.enumAfe_type.PL_BDF)
		{
			this.Cp = 0.01F; this.xp = 0.5F; this.Cn = 0.0001F; this.xn = 0.5F;
            if (duct)
            {
                this.icon = 155;
                this.Afe_Type = enumAfe_type.DD_BDF;
                this.dd = new duct_info();
            }
		}

		public pl_bdf Copy()
		{
			// Config defines duct or not
			pl_bdf copy = new pl_bdf(this.dd != null);

			copy.Cn = this.Cn;
			copy.Cp = this.Cp;
			// A deep copy, so the two elements never share duct dimensions.
			copy.dd = (this.dd == null) ? null : this.dd.Copy();
			copy.Description = this.Description;
			copy.icon = this.icon;
			copy.Lam = this.Lam;
			copy.Name = this.Name;
			copy.xn = this.xn;
			copy.xp = this.xp;
			return copy;
		}
	}
}
