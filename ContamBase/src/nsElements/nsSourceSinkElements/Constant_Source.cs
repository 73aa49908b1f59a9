using System;

namespace ContamBase.nsElements.nsSourceSinkElements
{
#if COVERT
    [Serializable()]
#endif
    public class Constant_Source: Simple_Source, ITyped_Source, IBaseElement, IComparable<IBaseElement>
    {
        /// <summary>
        /// Output generation rate of Z
        /// </summary>
        public float GenerationRate;

        public short GenerationRateUnits;

        /// <summary>
        /// Removal rate of Z
        /// </summary>
        public float RemovalRate;

        public short RemovalRateUnits;

        public Constant_Source(ISpecies Species)
            : base(Species, enumSourceType.Constant_Coefficient)
        {
        }
        /// <summary>
        /// Deep copy of the object
        /// </summary>
        public Constant_Source Copy()
        {
            Constant_Source cs = new Constant_Source(Species);


            cs.Description = this.Description;
            cs.GenerationRate = this.GenerationRate;
            cs.GenerationRateUnits = this.GenerationRateUnits;
            cs.RemovalRate = this.RemovalRate;
            
            cs.Name = this.Name;
            cs.RemovalRateUnits = this.RemovalRateUnits;

            return cs;
        }

        /// <summary>
        /// Copy the contents of this element into a destination element
        /// </summary>
        public ITyped_Source CopyTo(ITyped_Source ConstantSource)
        {
            Constant_Source cs = (Constant_Source)ConstantSource;

            cs.Description = this.Description;
            cs.GenerationRate = this.GenerationRate;
            cs.GenerationRateUnits = this.GenerationRateUnits;
            cs.RemovalRate = this.RemovalRate;
            cs.Name = this.Name;
            cs.Species = this.Species;
            cs.RemovalRateUnits = this.RemovalRateUnits;

            return cs;
        }

        /// <summary>
        /// Deep copy of the element
        /// </summary>
        /// <returns>Duplicate element</returns>
        IBaseElement IBaseElement.Copy()
        {
            return Copy();
        }

        public int CompareTo(IBaseElement other)
        {
            return base.CompareTo(other);
        }
    }
}
