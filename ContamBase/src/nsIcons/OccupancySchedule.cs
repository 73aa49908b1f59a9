/*
 * Keeps a schedule's data points in a SortedElementList keyed by each point's time, and orders
 * schedules by name through BaseElement.CompareNames. Copy rebuilds the list from copied points.
 */
using System;
using ContamBase.nsElements;

namespace ContamBase.nsIcons
{
    /// <summary>
    /// An occupancy schedule element, holding its data points sorted and keyed by time.
    /// </summary>
    public class OccupancySchedule : BaseElement, IComparable<OccupancySchedule>
    {
        internal int used;
        public SortedElementList<int, OccupancyDataPoint> DataPoints;
        public short u_XYZ;

        #region Constructor

        public OccupancySchedule()
            : base(ElementGroup.OccSchedule)
        {
            DataPoints = new SortedElementList<int, OccupancyDataPoint>();
        }

        #endregion // Constructor

        #region IComparable<OccupancySchedule> Members

        int IComparable<OccupancySchedule>.CompareTo(OccupancySchedule os)
        {
            return BaseElement.CompareNames(this.Name, os.Name);
        }

        #endregion

        public OccupancySchedule Copy()
        {
            OccupancySchedule schedule = new OccupancySchedule();

            foreach (OccupancyDataPoint point in DataPoints)
            {
                OccupancyDataPoint copy = point.Copy();
                // Add skips a point that compares equal to one already present. Because the source
                // is walked in sorted order, each new point lands at the end of the list.
                schedule.DataPoints.Add(copy.time, copy);
            }

            schedule.Description = this.Description;
            schedule.Name = this.Name;
            schedule.u_XYZ = this.u_XYZ;

            return schedule;
        }
    }
}
