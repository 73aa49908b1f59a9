/*
 * A filter data point pairing a particle diameter with an efficiency, ordered by diameter.
 */
using System;
using System.Xml.Serialization;

namespace ContamBase.nsElements.nsFilterElements
{
    public class ParticleFilterDataPoint : IComparable<ParticleFilterDataPoint>
    {
        public float ParticleDiameter; // MICROMETERS
        public float Efficiency;

        public ParticleFilterDataPoint(float Particle_Diameter, Int16 u_diam, float efficiency)
        {
            this.ParticleDiameter = Particle_Diameter;
            this.Efficiency = efficiency;
        }

        private ParticleFilterDataPoint() { }

        /// <summary>
        /// Orders by diameter, ascending; for example, 0.3 against 1.0 gives -1 and equal diameters
        /// give 0. Because the method is implemented explicitly, it is reached only through
        /// IComparable&lt;ParticleFilterDataPoint&gt;, as sorting code does.
        /// </summary>
        int IComparable<ParticleFilterDataPoint>.CompareTo(ParticleFilterDataPoint dpt)
        {
            if (this.ParticleDiameter == dpt.ParticleDiameter)
                return 0;
            else if (this.ParticleDiameter > dpt.ParticleDiameter)
                return 1;
            return -1;
        }

        public ParticleFilterDataPoint Copy()
        {
            // Uses the private parameterless constructor, so only the two fields are set on the
            // copy.
            ParticleFilterDataPoint fdpt = new ParticleFilterDataPoint();
            fdpt.Efficiency = this.Efficiency;
            fdpt.ParticleDiameter = this.ParticleDiameter;
            return fdpt;
        }

    }
}
