/*
 * Holds one loading/efficiency pair for a gaseous filter; points order by Loading alone, and Copy
 * builds an independent point with the same two values through the private constructor.
 */
using System;

namespace ContamBase.nsElements.nsFilterElements
{
    public class GaseousFilterDataPoint : IComparable<GaseousFilterDataPoint>
    {
        /// <summary>
        /// Main Constructor.
        /// </summary>
        /// <param name="loading">Loading percentage</param>
        /// <param name="efficiency">Efficiency</param>
        public GaseousFilterDataPoint(float loading, float efficiency)
        {
            Loading = loading;
            Efficiency = efficiency;
        }

        /// <summary>
        /// Copy constructor.
        /// </summary>
        private GaseousFilterDataPoint()
        {
            Efficiency = 0;
        }

        #region IComparable<GaseousFilterDataPoint> Members

        /// <summary>
        /// Used for Sorting.
        /// </summary>
        /// <param name="dpt"></param>
        /// <returns></returns>
        int IComparable<GaseousFilterDataPoint>.CompareTo(GaseousFilterDataPoint dpt)
        {
            // Efficiency plays no part, so two points with equal Loading compare as 0 and a sort
            // leaves their relative order unspecified.
            if (Loading == dpt.Loading)
                return 0;

            if (Loading > dpt.Loading)
                return 1;

            return -1;
        }
        #endregion

        /// <summary>
        /// Copy method.
        /// </summary>
        /// <returns></returns>
        public GaseousFilterDataPoint Copy()
        {
            // The object initializer runs after the private constructor, so its Efficiency of 0 is
            // replaced by this point's value.
            var newPoint = new GaseousFilterDataPoint { Efficiency = this.Efficiency, Loading = this.Loading };
            return newPoint;
        }
        public float Loading;
        public float Efficiency;
    }
}
