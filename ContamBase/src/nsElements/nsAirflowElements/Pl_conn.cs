/*
 * Defines a power-law opening element whose turbulent coefficient comes from its area and
 * discharge coefficient, plus a duct geometry record. pl_conn's setLamCoef fills Turb from Area
 * and Coef, then passes it with a length scale to the base overload. Each Copy method builds a
 * fresh instance with default values and then copies the fields over.
 */
using System;

using ContamBase.nsElements;
using ContamBase.nsElements.nsAirflowElements;

namespace ContamBase.nsElements.nsAirflowElements
{
	public class pl_conn : generic_powerlaw_afe
	{
		// LBL power law coefficient
		public float Coef;

		// Area of the "hole"
		public float Area;
		public short u_Area;

		public pl_conn()
			: base(23, enumAfe_type.PL_CONN)
		{
			this.Area = 0.01F;
			this.Expt = 0.5F;
			this.Coef = 0.6F;
		}

        protected override float setLamCoef()
        {
            // The square root of the area serves as a length scale; for example, the default Area
            // of 0.01 gives 0.1.
            float diam = System.Convert.ToSingle(Math.Sqrt(this.Area));
            // Turb is stored on the element before the base call, so calling this method updates
            // it as a side effect. With the defaults (Coef 0.6, Area 0.01), Turb is SQRT2 × 0.006.
            this.Turb = SQRT2 * this.Coef * this.Area; // coef*2.0*area*0.7071068; // 0.7071068 = 1/sqrt(2)
            return this.setLamCoef(this.Turb, this.Expt, this.Area, diam, 30.0F, 1, this.Name);
        }

		public pl_conn Copy()
		{
			pl_conn copy = new pl_conn();

			copy.Area = this.Area;
			copy.u_Area = this.u_Area;
			copy.Coef = this.Coef;
			copy.Description = this.Description;
			copy.Expt = this.Expt;
			copy.icon = this.icon;
			copy.Name = this.Name;
			copy.Turb = this.Turb;

			return copy;
		}
	}

	public class duct_info
	{
		public enum ductshape
		{
			circle, rectangle, oval, other
		}
		public float hdia; public short u_hdia;
		public float perim; public short u_perim;
		public float area; public short u_area;
		public float major; public short u_major;
		public float minor; public short u_minor;
		public float Qr; public short u_Qr;
		public float Pr; public short u_Pr;
		public ductshape shape;
		public duct_info()
		{
			this.hdia = 0.2F;
			// The default duct is circular with hydraulic diameter 0.2: perimeter π·0.2 ≈ 0.628
			// and area perim·hdia/4 ≈ 0.0314, which is the area of a circle of that diameter.
			this.perim = System.Convert.ToSingle(Math.PI * this.hdia);
			this.area = this.perim * this.hdia * 0.25F;
			this.major = 0.2F; this.minor = 0.2F;
			this.Qr = 0.0F;
			this.Pr = 1.0F;
			this.shape = ductshape.circle;
		}

		public duct_info Copy()
		{
			duct_info copy = new duct_info();

			copy.area = this.area;
			copy.u_area = this.u_area;
			copy.hdia = this.hdia;
			copy.u_hdia = this.u_hdia;
			copy.major = this.major;
			copy.u_major = this.u_major;
			copy.minor = this.minor;
			copy.u_minor = this.u_minor;
			copy.perim = this.perim;
			copy.u_perim = this.u_perim;
			copy.Pr = this.Pr;
			copy.u_Pr = this.u_Pr;
			copy.Qr = this.Qr;
			copy.u_Qr = this.u_Qr;
			copy.shape = this.shape;

			return copy;
		}
	}
}
