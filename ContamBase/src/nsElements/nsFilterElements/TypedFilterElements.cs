/*
 * Provides an abstract base for filter elements and one concrete kind, the constant-efficiency
 * filter. The base holds geometry and density, and keeps the filter type in a private field. It
 * maps that type to and from a three-letter code, and it compares and equates elements by Name
 * alone. The constant-efficiency element keeps its per-species efficiencies in a sorted list keyed
 * by species name. It can deep-copy that list either into a new element or into a separate list
 * keyed by ElementName.
 */
using System;

namespace ContamBase.nsElements.nsFilterElements
{
    public abstract class TypedFilterElement : BaseElement, IComparable<TypedFilterElement>, IEquatable<TypedFilterElement>
    {
        public enum FilterElementType
        {
            Constant_Efficiency = 0,
            Simple_Particle = 1,
            Simple_Gaseous = 2,
            Super_Element = 3
        }

        /// <summary>
        /// The type is set only in the constructors and is read through FilterType and flte_name.
        /// </summary>
        private FilterElementType filtertype;

        public float Area;
        public short AreaUnits;
        public float Depth;
        public short DepthUnits;
        public float Density;
        public short DensityUnits;
        
        protected TypedFilterElement(FilterElementType FilterType)
            :base(ElementGroup.Filters)
        {
            this.Area = 1;
            this.Depth = (float)0.1;
            this.Density = 100;
            filtertype = FilterType;
        }

        /// <summary>
        /// U_AD sets the units of both area and depth, and U_Dens sets the units of density.
        /// </summary>
        protected TypedFilterElement(string FilterName, string FilterDescription, FilterElementType FilterType, 
            float fltArea, float fltDepth, float fltDensity, short U_AD, short U_Dens)
            :base(ElementGroup.Filters, FilterName, FilterDescription)
        {
            this.Area = fltArea;
            this.Depth = fltDepth;
            this.Density = fltDensity;
            filtertype = FilterType;
            this.AreaUnits = U_AD;
            this.DepthUnits = U_AD;
            this.DensityUnits = U_Dens;
        }

        /// <summary>
        /// This property is the inverse of flte_type for the four known codes, so "pf0" →
        /// Simple_Particle → "pf0". An unmatched value falls back to "cef".
        /// </summary>
        public string flte_name
        {
            get
            {
                switch (filtertype)
                {
                    case FilterElementType.Constant_Efficiency:
                        return "cef";
                    case FilterElementType.Simple_Particle:
                        return "pf0";
                    case FilterElementType.Simple_Gaseous:
                        return "gf0";
                    case FilterElementType.Super_Element:
                        return "spf";
                    default:
                        return "cef";
                }
            }
        }
        
        /// <summary>
        /// Matching is exact and case-sensitive. Any other string, such as "PF0" or an empty
        /// string, yields Constant_Efficiency rather than an error. A null string also reaches the
        /// default branch.
        /// </summary>
        public static FilterElementType flte_type(string strType)
        {
            switch (strType)
            {
                case "cef":
                    return FilterElementType.Constant_Efficiency;
                case "gf0":
                    return FilterElementType.Simple_Gaseous;
                case "pf0":
                    return FilterElementType.Simple_Particle;
                case "spf":
                    return FilterElementType.Super_Element;
                default:
                    return FilterElementType.Constant_Efficiency;
            }    
        }
        
        public FilterElementType FilterType
        {
            get
            {
                return filtertype;
            }
        }

        /// <summary>
        /// Ordering uses names only, so two elements of different filter types that share a name
        /// compare as equal. A null other throws when its Name is read.
        /// </summary>
        public int CompareTo(TypedFilterElement other)
        {
            return BaseElement.CompareNames(Name, other.Name);
        }

        /// <summary>
        /// Equality is by Name only and ignores type, geometry and efficiencies.
        /// </summary>
        public bool Equals(TypedFilterElement other)
        {
            return (this.Name == other.Name);
        }
    }


    public class ConstantEffFilterElement : TypedFilterElement, IComparable<ConstantEffFilterElement> , IBaseElement
    {
        public SortedElementList<string, FilterEfficiency> FilterEffList;

        public ConstantEffFilterElement()
            :base(FilterElementType.Constant_Efficiency)
        {
            this.FilterEffList = new SortedElementList<string, FilterEfficiency>();
        }

        public ConstantEffFilterElement(string name, string description, float area, float depth, 
            float density, short u_ad, short u_dens)
            :base(name, description, FilterElementType.Constant_Efficiency, area, depth, density, u_ad, u_dens)
        {
            this.FilterEffList = new SortedElementList<string, FilterEfficiency>();
        }

        /// <summary>
        /// Each efficiency is deep-copied and keyed by its species' NameElement in a new list that
        /// the caller owns. This element's FilterEffList is left unchanged.
        /// </summary>
        public SortedElementList<ElementName, FilterEfficiency> CopyFilterEffs(ConstantEffFilterElement NewParentFilterElement)
        {
            SortedElementList<ElementName, FilterEfficiency> newEffs = new SortedElementList<ElementName, FilterEfficiency>();
            foreach (var eff in FilterEffList)
            {
                FilterEfficiency newFilterEff = eff.Copy();
                newEffs.Add(newFilterEff.Species.NameElement, newFilterEff);
            }
            return newEffs;
        }

        /// <summary>
        /// This is a linear scan over the stored values with an exact match on the species name, so
        /// an empty list returns false.
        /// </summary>
        public bool IsSpeciesNameFound(string strName)
        {
            for (int i = 0; i < FilterEffList.Count; i++)
            {
                FilterEfficiency FltEffic = FilterEffList.Values[i];
                if (FltEffic.Species.Name == strName)
                    return true;
            }

            return false;
        }

        public IBaseElement Copy()
        {
            // The default constructor supplies area 1, depth 0.1 and density 100. Area, depth and
            // density are then overwritten from this element.
            ConstantEffFilterElement fltrElem = new ConstantEffFilterElement();
            fltrElem.Area = this.Area;
            fltrElem.Density = this.Density;
            fltrElem.Depth = this.Depth;
            fltrElem.Description = this.Description;
            foreach (FilterEfficiency eff in this.FilterEffList)
            {
                FilterEfficiency newEff = eff.Copy();
                // Each efficiency is a fresh copy keyed by its species name, so edits on the new
                // element do not reach this one.
                fltrElem.FilterEffList.Add(newEff.Species.Name, newEff);
            }
            fltrElem.Name = this.Name;
            return fltrElem;
        }

        public int CompareTo(ConstantEffFilterElement other)
        {
            return BaseElement.CompareNames(Name,other.Name);
        }

        /// <summary>
        /// This overload lets a constant-efficiency element be sorted by name among other
        /// IBaseElement types.
        /// </summary>
        public int CompareTo(IBaseElement other)
        {
            return BaseElement.CompareNames(Name, other.Name);
        }
    }
}
