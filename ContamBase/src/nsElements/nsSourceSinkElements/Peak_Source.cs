using System;
using System.Linq;
using System.ComponentModel;
using System.Xml.Serialization;
using ContamBase.nsUnits;

namespace ContamBase.nsElements.nsSourceSinkElements
{
    /// <summary>
    /// Defines a source where the emission is defined by the following equation:
    /// 
    /// m_dot = PM * exp(-SC*((t-PT)/PT)^2)
    /// 
    /// Here we have the following components:
    ///       m_dot = Instantaneous Emission rate
    ///       PEM   = Peak emission rate
    ///       SC    = Shape/Width coefficient (describes the ramp up/ramp down time)
    ///       PT    = The time of the peak
    ///       t     = The current time
    /// </summary>
    public class Peak_Source : Simple_Source, ITyped_Source, IBaseElement, System.IComparable<IBaseElement>
    {
        public float PeakEmissionRate;
        /// <summary>
        /// String ID#
        /// @see cc_
        /// </summary>
        public short u_per;
        public float ShapeCoefficient;
        public float TimeOfPeak;
        /// <summary>
        /// String ID#
        /// @see ts_
        /// </summary>
        public short u_t;

        public Peak_Source(ISpecies species) :
            base(species, enumSourceType.Peak)
        {
            ShapeCoefficient = 1.0f;
            PeakEmissionRate = (float)2.77778E-10;
            // Index 29 in the ConSS unit list; the matching conversion is Value times 1E6 times
            // 3600.
            u_per = (short)enumUnitStandard.mgh; //just to default this to something, this is mg/hr
            TimeOfPeak = 1.0f;
            u_t = 1; //just to default this to something, this is hours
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
        /// Creates a brand new copy but retains the old id number
        /// </summary>
        public new Peak_Source Copy()
        {
            // The constructor sets the species and source type; the loop below copies only the
            // remaining fields.
            Peak_Source newps = new Peak_Source(this.Species);
            newps.Description = Description;
            newps.Name = Name;
            newps.PeakEmissionRate = PeakEmissionRate;
            newps.u_per = u_per;
            newps.ShapeCoefficient = ShapeCoefficient;
            newps.TimeOfPeak = TimeOfPeak;
            newps.u_t = u_t;

            return newps;
        }
        /// <summary>
        /// Copies all the information from this peak source to the one specified in the
        /// arguments. The ID number is not changed
        /// </summary>
        /// <param name="PeakSource"></param>
        /// <returns>Returns the input argument</returns>
        public ITyped_Source CopyTo(ITyped_Source PeakSource)
        {
            // Throws InvalidCastException when the argument is not a Peak_Source.
            Peak_Source newps = (Peak_Source)PeakSource;
            newps.Description = Description;
            newps.Name = Name;
            newps.Species = Species;
            newps.PeakEmissionRate = PeakEmissionRate;
            newps.u_per = u_per;
            newps.ShapeCoefficient = ShapeCoefficient;
            newps.TimeOfPeak = TimeOfPeak;
            newps.u_t = u_t;

            return PeakSource;
        }
    }
}
