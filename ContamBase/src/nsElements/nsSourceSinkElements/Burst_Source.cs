using System;
using ContamBase.nsElements;

namespace ContamBase.nsElements.nsSourceSinkElements
{
    public class Burst_Source : Simple_Source, ITyped_Source, IBaseElement, IComparable<IBaseElement>
	{
		// All calls the the source list have to point to the interface.  If the BaseElement is referenced in a function,  IBaseElement.Copy() will create a deep copy of the BaseElement instead of this overriden Class.
        public float MassAddedToZone;   // ug, total mass added over duration or sigma
        /// <summary>
        /// Copy and CopyTo carry this field over together with the mass.
        /// </summary>
        public short Umass;

		/// <summary>
		/// Explicit interface members forward to the typed Copy and CompareTo, so calls made
		/// through IBaseElement reach this class.
		/// </summary>
		IBaseElement IBaseElement.Copy()
		{
			return this.Copy();
		}

		int IComparable<IBaseElement>.CompareTo(IBaseElement other)
		{
			return this.CompareTo(other);
		}

        public Burst_Source(ISpecies species)
            : base(species, enumSourceType.Burst_Source)
		{
            this.MassAddedToZone = 0;
		}

		public Burst_Source Copy()
		{
            // The species reference is shared with the original.
            Burst_Source BurstSource = new Burst_Source(this.Species);
			BurstSource.Description = this.Description;
            BurstSource.MassAddedToZone = this.MassAddedToZone;
			BurstSource.Name = this.Name;
			BurstSource.Umass = this.Umass;

			return BurstSource;
		}
		
		public ITyped_Source CopyTo(ITyped_Source BurstSource)
		{
			// Throws InvalidCastException if the target is not a Burst_Source.
			Burst_Source css = (Burst_Source)BurstSource;
			css.Description = this.Description;
            css.MassAddedToZone = this.MassAddedToZone;
			css.Name = this.Name;
			css.Species = this.Species;
			css.Umass = this.Umass;

			return css;
		}
    }
}
