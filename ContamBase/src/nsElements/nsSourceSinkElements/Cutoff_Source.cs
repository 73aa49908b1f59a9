/*
 * Holds a cutoff-concentration source's generation rate and cutoff concentration with their unit
 * codes, on top of the species and type that the base constructor receives. Copy builds a new
 * source for the same species. CopyTo overwrites an existing source, including its species, and
 * returns that same object.
 */
using System.ComponentModel;
using System.Xml.Serialization;

namespace ContamBase.nsElements.nsSourceSinkElements
{
	/// <summary>
	///  Cutoff_Source class to encapsulate Cutoff_Source element data and behavior.
	/// </summary>

	public class Cutoff_Source : Simple_Source, ITyped_Source, IBaseElement
	{
		public float GenerationRate;
		public short u_g;

		public float CutoffConcentration;
		public short u_c;


		public Cutoff_Source(ISpecies species)
			: base(species, enumSourceType.Cutoff_Concentration)
		{
			GenerationRate = 0.0F;
			CutoffConcentration = 0.0F;
		}

		#region Copy
		IBaseElement IBaseElement.Copy()
		{
			return this.Copy();
		}

		public Cutoff_Source Copy()
		{
			Cutoff_Source copy = new Cutoff_Source(this.Species);

			copy.CutoffConcentration = this.CutoffConcentration;
			copy.GenerationRate = this.GenerationRate;
			copy.u_c = this.u_c;
			copy.u_g = this.u_g;

			copy.Description = this.Description;
			copy.Name = this.Name;

			return copy;

		}

		public ITyped_Source CopyTo(ITyped_Source CutoffSource)
		{
			// The target must be a Cutoff_Source, or this cast throws InvalidCastException; no new
			// object is created here.
			Cutoff_Source copy = (Cutoff_Source)CutoffSource;

			copy.CutoffConcentration = this.CutoffConcentration;
			copy.GenerationRate = this.GenerationRate;
			copy.u_c = this.u_c;
			copy.u_g = this.u_g;

			copy.Description = this.Description;
			copy.Name = this.Name;
			// Copy passes the species through the constructor instead, so this is the only place a
			// copy receives it by assignment.
			copy.Species = this.Species;

			return copy;

		}

		#endregion // end Copy
	}
}
