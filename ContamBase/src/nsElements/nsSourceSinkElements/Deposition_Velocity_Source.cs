/*
 * Holds a deposition-velocity source's velocity and deposition area with their unit codes, on top
 * of the species and type that the base constructor receives. Copy creates a new source for the
 * same species. CopyTo writes the same fields into an existing source, assigns its species too,
 * and returns that object rather than a new one.
 */
using System.ComponentModel;
using System.Xml.Serialization;

namespace ContamBase.nsElements.nsSourceSinkElements
{
	/// <summary>
	///  Deposition_Velocity_Source class to encapsulate Deposition_Velocity_Source element data and behavior.
	/// </summary>

	public class Deposition_Velocity_Source : Simple_Source, ITyped_Source, IBaseElement
	{
		public float DepositionVelocity;
		public short u_DepVel;
		public float DepArea;
		public short u_DepArea;

 
		public Deposition_Velocity_Source(ISpecies species)
			: base(species, enumSourceType.Deposition_Velocity)
		{
			DepositionVelocity = 0.0F;
			DepArea = 0.0F;
		}

		#region Copy
		IBaseElement IBaseElement.Copy()
		{
			return this.Copy();
		}

		public Deposition_Velocity_Source Copy()
		{
			Deposition_Velocity_Source copy = new Deposition_Velocity_Source(this.Species);

			copy.DepArea = this.DepArea;
			copy.u_DepArea = this.u_DepArea;
			copy.u_DepVel = this.u_DepVel;
			copy.DepositionVelocity = this.DepositionVelocity;

			copy.Description = this.Description;
			copy.Name = this.Name;

			return copy;

		}

		public ITyped_Source CopyTo(ITyped_Source DepVelSource)
		{
			// The argument must already be a Deposition_Velocity_Source, or the cast throws
			// InvalidCastException; the caller's object is modified in place.
			Deposition_Velocity_Source copy = (Deposition_Velocity_Source)DepVelSource;

			copy.DepArea = this.DepArea;
			copy.u_DepArea = this.u_DepArea;
			copy.u_DepVel = this.u_DepVel;
			copy.DepositionVelocity = this.DepositionVelocity;

			copy.Description = this.Description;
			copy.Name = this.Name;
			// Assigning Species lets a target built for another species end up matching this one.
			copy.Species = this.Species;

			return copy;

		}

		#endregion // end Copy


	}
}
