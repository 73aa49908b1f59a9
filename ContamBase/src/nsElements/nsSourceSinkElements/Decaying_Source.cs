using System;
using System.Linq;
using System.ComponentModel;
using ContamBase.nsUnits;

namespace ContamBase.nsElements.nsSourceSinkElements
{
    /// <summary>
    /// Defines a source where the emission is defined by the following equation:
    /// 
    /// m_dot = IER*exp(-DC*t)
    /// 
    /// Here we have the following components:
    ///       m_dot = Instantaneous Emission rate
    ///       IER = Initial Emission Rate of the source
    ///       DC  = Decay constant (fraction following from unity per unit time)
    ///       t   = The current time
    /// </summary>
    public class Decaying_Source : Simple_Source, ITyped_Source, IBaseElement, System.IComparable<IBaseElement>
    {
        public float InitialEmissionRate;
        /// <summary>
        /// String ID#
        /// @see cc_
        /// </summary>
        public short u_ier;
        public float DecayConstant;
        /// <summary>
        /// String ID#
        /// @see cc_
        /// </summary>
        public short u_dc;

        /// <summary>
        /// u_ier and u_dc stay at zero, the first unit index.
        /// </summary>
        public Decaying_Source(ISpecies species) : base(species, enumSourceType.Decaying_Source)
        {
            InitialEmissionRate = 0.0f;
            DecayConstant = 0.0f;
        }

        IBaseElement IBaseElement.Copy()
        {
            return this.Copy();
        }
        int IComparable<IBaseElement>.CompareTo(IBaseElement other)
        {
            return base.CompareTo(other);
        }

        /// <summary>
        /// Copies everything into a new decaying source but does not copy the id number
        /// </summary>
        public new Decaying_Source Copy()
        {
            Decaying_Source newSource = new Decaying_Source(this.Species);

            // The species and source type come from the constructor rather than being assigned
            // here.
            newSource.DecayConstant = DecayConstant;
            newSource.u_dc = u_dc;
            newSource.Description = Description;
            newSource.InitialEmissionRate = InitialEmissionRate;
            newSource.u_ier = u_ier;
            newSource.Name = Name;
            return newSource;
        }

        public ITyped_Source CopyTo(ITyped_Source DeacyingSource)
        {
            // Throws InvalidCastException when the argument is not a Decaying_Source.
            Decaying_Source newSource = (Decaying_Source)DeacyingSource;

            newSource.DecayConstant = DecayConstant;
            newSource.u_dc = u_dc;
            newSource.Description = Description;
            newSource.InitialEmissionRate = InitialEmissionRate;
            newSource.u_ier = u_ier;
            newSource.Name = Name;
            newSource.Species = Species;
            return DeacyingSource;
        }
    }
}
