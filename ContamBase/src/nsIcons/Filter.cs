/*
 * Pairs a filter element with a list of loadings. Copy shares the element reference but gives the
 * new filter its own copied loadings.
 */
using ContamBase.nsElements;
using ContamBase.nsElements.nsFilterElements;
using ContamBase.nsExtensionMethods;
using System.Collections.Generic;

namespace ContamBase.nsIcons
{
    #region Filter STRUCT
    public class Filter
    {
        public TypedFilterElement filterElement;
        public List<FilterLoadings> filterLoadings;

        /// <summary>
        /// The list is created here so that Copy and callers can add to it at once.
        /// </summary>
        public Filter()
        {
            filterLoadings = new List<FilterLoadings>();
        }

        public Filter Copy()
        {
            Filter d = new Filter();
            d.filterElement = filterElement;
            foreach( FilterLoadings cl in this.filterLoadings)
            {
                d.filterLoadings.Add(cl.Copy());
            }
            return d;
        }
    }
    #endregion
}
