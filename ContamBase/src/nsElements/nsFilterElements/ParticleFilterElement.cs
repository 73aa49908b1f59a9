/*
 * Defines a particle filter element whose filter type is fixed at Simple_Particle by its
 * constructor.
 */
namespace ContamBase.nsElements.nsFilterElements
{
    /// <summary>
    /// Filter element whose efficiency depends on the particle diameter.
    /// </summary>
    public class ParticleFilterElement : TypedFilterElement
    {
        public ParticleFilterElement()
            : base(FilterElementType.Simple_Particle)
        {
        }

        public ParticleFilterElement Copy()
        {
            // The copy is a fresh element of the same type with area, density, depth, description
            // and name set from this one.
            ParticleFilterElement pfe = new ParticleFilterElement();
            pfe.Area = this.Area;
            pfe.Density = this.Density;
            pfe.Depth = this.Depth;
            pfe.Description = this.Description;
            pfe.Name = this.Name;
            return pfe;
        }
    }
}
