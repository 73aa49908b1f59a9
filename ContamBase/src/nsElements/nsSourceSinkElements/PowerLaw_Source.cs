using System;

namespace ContamBase.nsElements.nsSourceSinkElements
{
	/// <summary>
	/// Defines a source where the emission is defined by the following equation:
	///
	/// m_dot = a * (t/3600)^-n
	///
	///       a = PLconstant, the model constant
	///       n = PLexponent
	///       t = the time in seconds; TriggerTime is the model time
	/// </summary>
	public class PowerLaw_Source : Simple_Source, ITyped_Source, IBaseElement
	{
		public float PLconstant;
		public float PLexponent;
		public float TriggerTime;
		public short u_pc;
		public short u_t;

		public PowerLaw_Source(ISpecies species)
			: base(species, enumSourceType.Power_Law)
		{
		}

		/// <summary>
		/// The emission rate at the model time, in the units of PLconstant.
		/// </summary>
		public float GetInitialEmisionFactor()
		{
			return (float)(PLconstant * Math.Pow(TriggerTime / 3600.0, -PLexponent));
		}

		IBaseElement IBaseElement.Copy()
		{
			return this.Copy();
		}

		public PowerLaw_Source Copy()
		{
			PowerLaw_Source copy = new PowerLaw_Source(this.Species);
			return (PowerLaw_Source)CopyTo(copy);
		}

		public ITyped_Source CopyTo(ITyped_Source PowerLawSource)
		{
			PowerLaw_Source copy = (PowerLaw_Source)PowerLawSource;

			copy.PLconstant = this.PLconstant;
			copy.PLexponent = this.PLexponent;
			copy.TriggerTime = this.TriggerTime;
			copy.u_pc = this.u_pc;
			copy.u_t = this.u_t;
			copy.Description = this.Description;
			copy.Name = this.Name;
			copy.Species = this.Species;

			return copy;
		}
	}
}
