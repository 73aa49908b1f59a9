using System;

namespace ContamBase.nsElements
{
    /// <summary>
    /// The efficiency of a constant efficiency filter for one species. Efficiencies sort by
    /// species name.
    /// </summary>
    public class FilterEfficiency : IComparable<FilterEfficiency>
    {
        public ISpecies Species;
        public float Efficiency;

        public FilterEfficiency Copy()
        {
            return (FilterEfficiency)MemberwiseClone();
        }

        int IComparable<FilterEfficiency>.CompareTo(FilterEfficiency other)
        {
            return BaseElement.CompareNames(Species.Name, other.Species.Name);
        }
    }
}
