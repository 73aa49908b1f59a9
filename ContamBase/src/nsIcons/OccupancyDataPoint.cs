/*
 * An occupancy point that sorts by time and copies field by field.
 */
using System;

namespace ContamBase.nsIcons
{
    public class OccupancyDataPoint : IComparable<OccupancyDataPoint>
    {
        // seconds
        public int time;
        
        // reference to the Zone
        public Zone zone; // not in BaseElement.Occupancy
        // relative exposure icon coordinates; integers in the BaseElement
        public float X = 0.0f;
        public float Y = 0.0f;
        // exposure height in meters
        public float relHt = 0.0f;

        #region Generic interface functions
        /// <summary>
        /// Orders by time, ascending: a point at 3600 against one at 7200 gives -1, and equal times
        /// give 0. It is reached only through IComparable&lt;OccupancyDataPoint&gt;.
        /// </summary>
        int IComparable<OccupancyDataPoint>.CompareTo(OccupancyDataPoint odpt)
        {
            if (this.time == odpt.time)
                return 0;
            else if (this.time > odpt.time)
                return 1;
            return -1;
        }
        #endregion

        /// <summary>
        /// zone is assigned directly; the other four fields are value types.
        /// </summary>
        public OccupancyDataPoint Copy()
        {
            OccupancyDataPoint odpt = new OccupancyDataPoint();
            odpt.relHt = this.relHt;
            odpt.time = this.time;
            odpt.X = this.X;
            odpt.Y = this.Y;
            odpt.zone = this.zone;
            return odpt;
        }

    }
}
