/*
 * Describes a power-law leak airflow element: it holds the coefficient, reference pressure, area
 * and their unit codes, derives Turb from them when the base class asks for a laminar coefficient,
 * and can copy itself.
 */
using System;

namespace ContamBase.nsElements.nsAirflowElements
{
	/// <summary>
	///  pl_leak2 class to encapsulate power law leak element data and behavior.
	/// </summary>

	public class pl_leak2 : generic_powerlaw_afe
	{
		public float Coef;
		public float Pres;
		public short u_Pres;
		public float Area;
		public short u_Area;

		/// <summary>
		///  Default constructor set itypeNoSketch and other properties.
		/// </summary>

		public pl_leak2()
			: base((Int16)enumNoSketchObjCodes.PL_LEAK2_NoSketch, typed_afe.enumAfe_type.PL_LEAK2)
		{
			Area = 0.0F;
			Pres = 10.0F;
			Expt = 0.65F;
			Coef = 0.6F;
			u_Area = (short)UnitStandard.cm2;
		}

		protected override float setLamCoef()
		{

			// Turb is SQRT2 times Coef times Area times Pres raised to 0.5 minus Expt. With the
			// defaults, that power is 10^-0.15, about 0.708, but the default Area of 0 leaves Turb
			// at 0.
			Turb = Convert.ToSingle(SQRT2 * Coef * Area * Math.Pow(Pres, 0.5 - Expt));

			float rR = Convert.ToSingle(Math.Sqrt(Area));
			return setLamCoef(Turb, Expt, Area, rR, 30, 1, Name);
		}

		public pl_leak2 Copy()
		{ 
			pl_leak2 copy = new pl_leak2();

			copy.Area = this.Area;
			copy.u_Area = this.u_Area;
			copy.Coef = this.Coef;
			copy.Description = this.Description;
			copy.Expt = this.Expt;
			copy.icon = this.icon;
			copy.Name = this.Name;
			copy.Pres = this.Pres;
			copy.u_Pres = this.u_Pres;
			copy.Turb = this.Turb;

			return copy; 
		}

	}
}
