/*
 * Holds a pressure driven source for one species: a generation rate with its unit index u_g, and a
 * pressure exponent with no unit field. Copy starts from a new element on the same species and
 * hands it to CopyTo.
 */
namespace ContamBase.nsElements.nsSourceSinkElements
{
	/// <summary>
	///  Pressure_Source class to encapsulate pressure driven source element data and behavior.
	/// </summary>
	public class Pressure_Source : Simple_Source, ITyped_Source, IBaseElement
	{
		public float GenerationRate;
		public short u_g;
		public float PressureExponent;

		public Pressure_Source(ISpecies species)
			: base(species, enumSourceType.Pressure_Driven)
		{
		}

		IBaseElement IBaseElement.Copy()
		{
			return this.Copy();
		}

		public Pressure_Source Copy()
		{
			Pressure_Source copy = new Pressure_Source(this.Species);
			return (Pressure_Source)CopyTo(copy);
		}

		public ITyped_Source CopyTo(ITyped_Source PressureSource)
		{
			// Throws InvalidCastException unless the target is a Pressure_Source. Its fields are
			// overwritten in place, Species is shared by reference, and the same object is
			// returned.
			Pressure_Source copy = (Pressure_Source)PressureSource;

			copy.GenerationRate = this.GenerationRate;
			copy.u_g = this.u_g;
			copy.PressureExponent = this.PressureExponent;
			copy.Description = this.Description;
			copy.Name = this.Name;
			copy.Species = this.Species;

			return copy;
		}
	}
}
