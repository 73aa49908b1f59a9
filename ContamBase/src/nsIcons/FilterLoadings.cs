/*
 * Pairs a filter element with a total load and a list of individual loadings. Copy hands the same
 * filterElement reference to the new object, so both share it, while each individual loading is
 * duplicated through its own Copy.
 */
using System.Collections.Generic;
using ContamBase.nsElements.nsFilterElements;

namespace ContamBase.nsIcons
{
    public class FilterLoadings
    {
        public float tload;
        public TypedFilterElement filterElement;

        public List<IndividualFilterLoading> IndividualLoadings;

        public FilterLoadings(TypedFilterElement FilterElement)
        {
            IndividualLoadings = new List<IndividualFilterLoading>();
            filterElement = FilterElement;
        }

        public FilterLoadings Copy()
        {
           FilterLoadings load = new FilterLoadings(filterElement);

           load.tload = this.tload;

           // dump in the loadings
           foreach (IndividualFilterLoading i in IndividualLoadings)
           {
              load.IndividualLoadings.Add(i.Copy());
           }

           return load;
        }
    }
}
