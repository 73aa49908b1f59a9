/*
 * Power-law airflow element with height, width and a discharge coefficient; dH is kept at 2/9 of
 * the height, so a height of 2 gives about 0.444. setLamCoef derives Turb from half of height
 * times width and a laminar coefficient, raising the transition value to DPTMIN when below it.
 * Copy ends by assigning through ht, which recomputes dH.
 */
namespace ContamBase.nsElements.nsAirflowElements
{
	public class dr_pl2 : generic_powerlaw_afe
	{
		
		private float d_H;
		private float h_t;
		public float dH
		{
			get
			{
				return d_H;
			}
		}
		public float ht
		{
			get
			{
				return h_t;
			}
			set
			{
				h_t = value;
				d_H = h_t * 2f / 9f;
			}
		}
		public short u_h;
		public float wd;
		public short u_w;
		public float cd;
		
		
		public dr_pl2():base((short) 23, ContamBase.nsElements.nsAirflowElements.typed_afe.enumAfe_type.DR_PL2)
		{
			h_t = 2f;
			wd = 0.8f;
			Expt = 0.5f;
			cd = 0.78f;
		}
		
		protected override float setLamCoef()
		{
			float a;
			float b;
			// With the defaults 2 and 0.8, e is 0.8 and f is 1.6 / 2.8, about 0.571.
			float e = 0.5f * h_t * wd;
			float f = 2f * e / (h_t + wd);
			Turb = SQRT2 * cd * e;
			a = 0.000544875f * e / f;
			b = System.Convert.ToSingle(System.Math.Pow((double) (a / (Turb * SRHO)), 1d / Expt));
			if (b < DPTMIN)
			{
				b = DPTMIN;
			}
			d_H = h_t * 2f / 9f;
			return MUAIR * a / (RHOAIR * b);
		}
		
		public dr_pl2 Copy()
		{
			dr_pl2 result = new dr_pl2();
			result.cd = this.cd;
			result.d_H = this.d_H;
			result.Description = this.Description;
			result.Expt = this.Expt;
			result.h_t = this.h_t;
			result.u_h = this.u_h;
			result.ht = this.ht;
			result.icon = this.icon;
			result.Name = this.Name;
			result.Turb = this.Turb;
			result.wd = this.wd;
			result.u_w = this.u_w;
			return result;
		}
	}
}
