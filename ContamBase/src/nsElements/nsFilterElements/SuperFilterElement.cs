/*
 * Models a filter built from a list of other typed filter elements. Its Copy duplicates each
 * sub-element through the Copy of that element's concrete type.
 */
using System.Collections.Generic;
using ContamBase.nsControls;


namespace ContamBase.nsElements.nsFilterElements
{
    #region SuperFilterElement

    public class SuperFilterElement : TypedFilterElement
    {
        /// <summary>
        /// Both constructors create this list, so a new element starts with an empty list rather
        /// than null.
        /// </summary>
        public List<TypedFilterElement> SubElements;
        public int[] SubElementIndexes;

        public SuperFilterElement():base(FilterElementType.Super_Element)
        {
            SubElements = new List<TypedFilterElement>();
        }
        public SuperFilterElement(string name, string description, float area, float depth, float density, short u_ad, short u_dens):base(name,description,FilterElementType.Super_Element,area,depth,density,u_ad,u_dens)
        {
            SubElements = new List<TypedFilterElement>();
        }

        public SuperFilterElement Copy()
        {
            // The copy starts from the parameterless constructor and takes over Name, Description
            // and the sub-elements.
            SuperFilterElement d = new SuperFilterElement();
            d.Description = this.Description;
            d.Name = this.Name;
            TypedFilterElement NewFilterElement;
            foreach (TypedFilterElement cfe in this.SubElements)
            {
                NewFilterElement = null;
                // The switch picks the concrete class from FilterType, casts to it and calls that
                // class's Copy, so each sub-element in the new list is a separate object.
                switch (cfe.FilterType)
                {
                    case TypedFilterElement.FilterElementType.Constant_Efficiency:
                        ConstantEffFilterElement ConstEff = (ConstantEffFilterElement)cfe;
                        NewFilterElement = (TypedFilterElement)ConstEff.Copy();
                        break;
                    case TypedFilterElement.FilterElementType.Simple_Gaseous:
                        GaseousFilterElement Gaseous = (GaseousFilterElement)cfe;
                        NewFilterElement = Gaseous.Copy();
                        break;
                    case TypedFilterElement.FilterElementType.Simple_Particle:
                        ParticleFilterElement Particle = (ParticleFilterElement)cfe;
                        NewFilterElement = Particle.Copy();
                        break;
                }
                d.SubElements.Add(NewFilterElement);
            }
            return d; 
        }
    }
    #endregion
}
