/*
 * Holds a deposition rate source for one species, a rate paired with its unit index u_dr. Copy
 * builds a new element on the same species and fills it through CopyTo, so both paths set the same
 * fields.
 */
namespace ContamBase.nsElements.nsSourceSinkElements
{
	/// <summary>
	///  Deposition_Rate_Source class to encapsulate Deposition_Rate_Source element data and behavior.
	/// </summary>
	public class Deposition_Rate_Source : Simple_Source, ITyped_Source, IBaseElement
	{
		public float DepositionRate;
		public short u_dr;

		public Deposition_Rate_Source(ISpecies species)
			: base(species, enumSourceType.Deposition_Rate)
		{
		}

		IBaseElement IBaseElement.Copy()
		{
			return this.Copy();
		}

		public Deposition_Rate_Source Copy()
		{
			Deposition_Rate_Source copy = new Deposition_Rate_Source(this.Species);
			return (Deposition_Rate_Source)CopyTo(copy);
		}

		public ITyped_Source CopyTo(ITyped_Source DepRateSource)
		{
			// The cast throws InvalidCastException for a target of another source type. The target
			// is overwritten in place and returned, and Species is assigned by reference.
			Deposition_Rate_Source copy = (Deposition_Rate_Source)DepRateSource;

			copy.DepositionRate = this.DepositionRate;
			copy.u_dr = this.u_dr;
			copy.Description = this.Description;
			copy.Name = this.Name;
			copy.Species = this.Species;

			return copy;
		}
	}
}
