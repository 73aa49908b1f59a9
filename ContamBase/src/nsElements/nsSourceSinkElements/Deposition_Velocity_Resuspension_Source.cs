/*
 * Holds four values for a deposition-velocity-resuspension source, each with a unit index and all
 * starting at zero. There are two ways to duplicate them: Copy builds a new source, and CopyTo
 * overwrites an existing one.
 */
using System;
using ContamBase.nsExtensionMethods;

namespace ContamBase.nsElements.nsSourceSinkElements
{
    public class Deposition_Velocity_Resuspension_Source : Simple_Source, ITyped_Source, IBaseElement, IComparable<IBaseElement>
    {
        public float dV;
        public float R;
        public float dA;
        public float rA;
        public Int16 u_V;
        public Int16 u_R;
        public Int16 u_dA;
        public Int16 u_rA;
        public Deposition_Velocity_Resuspension_Source(ISpecies SourceSpecies)
            : base(SourceSpecies, enumSourceType.Deposition_Velocity_Resuspension)
        {
            dV = 0f;
            R = 0f;
            dA = 0f;
            rA = 0f;
            u_V = 0;
            u_R = 0;
            u_dA = 0;
            u_rA = 0;
        }

        /// <summary>
        /// These explicit interface members forward to the public Copy and to CompareTo, so callers
        /// holding only an IBaseElement reach the same logic.
        /// </summary>
        IBaseElement IBaseElement.Copy()
        {
            return Copy();
        }

        int IComparable<IBaseElement>.CompareTo(IBaseElement other)
        {
            return CompareTo(other);
        }

        #region Non-interface

        public Deposition_Velocity_Resuspension_Source Copy()
        {
            // The new source receives this source's Species reference through its constructor
            // rather than by assignment.
            Deposition_Velocity_Resuspension_Source NewDepResuspSource = new Deposition_Velocity_Resuspension_Source(this.Species);
            NewDepResuspSource.dA = this.dA;
            NewDepResuspSource.Description = this.Description;
            NewDepResuspSource.dV = this.dV;
            NewDepResuspSource.Name = this.Name;
            NewDepResuspSource.R = this.R;
            NewDepResuspSource.rA = this.rA;
            NewDepResuspSource.u_dA = this.u_dA;
            NewDepResuspSource.u_R = this.u_R;
            NewDepResuspSource.u_rA = this.u_rA;
            NewDepResuspSource.u_V = this.u_V;

            return NewDepResuspSource;
        }
        public ITyped_Source CopyTo(ITyped_Source DepResuspSource)
        {
            // The argument must be a Deposition_Velocity_Resuspension_Source at run time, or the
            // cast throws InvalidCastException. The same object is filled in and returned.
            Deposition_Velocity_Resuspension_Source d = (Deposition_Velocity_Resuspension_Source)DepResuspSource;

            d.dA = this.dA;
            d.Description = this.Description;
            d.dV = this.dV;
            d.Name = this.Name;
            // Species is assigned here because, unlike in Copy, the target already exists and was
            // not built with this species.
            d.Species = this.Species;
            d.R = this.R;
            d.rA = this.rA;
            d.u_dA = this.u_dA;
            d.u_R = this.u_R;
            d.u_rA = this.u_rA;
            d.u_V = this.u_V;
            return d;
        }
        #endregion
    }
}
