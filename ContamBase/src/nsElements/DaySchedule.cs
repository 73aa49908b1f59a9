/*
 * A day schedule element holding ScheduleDataPoint values keyed by time in seconds, plus a shape
 * indicator and a unit code. Its unit type is fixed when it is constructed. Every new schedule
 * starts with two zero-valued points, at 0 and at 86400 seconds, so it spans a whole day. The copy
 * methods fill their lists with the results of each point's Copy rather than with this schedule's
 * own point objects.
 */
using System;

namespace ContamBase.nsElements
{
    public class DaySchedule : BaseElement, IDaySchedule
    {
        private Int16 shapeIndicator;
        private SortedElementList<int, ScheduleDataPoint> scheduleDataPoints;
        private ScheduleUnitTypes utyp;
        private Int16 ucnv;

        /// <summary>
        /// utyp has no setter after this, so the unit type given here is used for both seeded
        /// points and is passed on to every CopySchedule result.
        /// </summary>
        public DaySchedule(ScheduleUnitTypes unitType) : base(ElementGroup.DaySchedule)
        {
            this.ShapeIndicator = 0; // default value per CONTAM source
            this.scheduleDataPoints = new SortedElementList<int, ScheduleDataPoint>();
            this.ucnv = 0;
            this.utyp = unitType;

            ScheduleDataPoint sdp = new ScheduleDataPoint(0, 0f, this.utyp);
            ScheduleDataPoints.Add(sdp.Time, sdp);

            // The end point sits at 24 * 3600 = 86400 seconds. Both points are keyed by their own
            // Time, so a lookup by time finds them.
            sdp = new ScheduleDataPoint(24 * 3600, 0f, this.utyp);
            ScheduleDataPoints.Add(sdp.Time, sdp);
        }

        public Int16 ShapeIndicator
        {
            get { return shapeIndicator; }
            set { shapeIndicator = value; }
        }

        public SortedElementList<int, ScheduleDataPoint> ScheduleDataPoints
        {
            get { return scheduleDataPoints; }
        }

        public ScheduleUnitTypes UnitType
        {
            get { return utyp; }
        }

        public Int16 Units
        {
            get { return ucnv; }
            set { ucnv = value; }
        }


        #region Generic interface functions


        /// <summary>
        /// Both CompareTo forms compare by name alone through CompareNames, so two schedules with
        /// the same name compare equal whatever their points are.
        /// </summary>
        int IComparable<IDaySchedule>.CompareTo(IDaySchedule dys)
        {
            return CompareNames(this.Name, dys.Name);
        }

        int IComparable<IBaseElement>.CompareTo(IBaseElement dys)
        {
            return CompareNames(this.Name, dys.Name);
        }
        #endregion

        /// <summary>
        /// Builds a new list holding the result of Copy on each point, keyed by that result's Time.
        /// This schedule's own list is left unchanged.
        /// </summary>
        public SortedElementList<int, ScheduleDataPoint> CopyDataPoints()
        {
            SortedElementList<int, ScheduleDataPoint> sel = new SortedElementList<int, ScheduleDataPoint>();
            ScheduleDataPoint dpt;

            foreach (ScheduleDataPoint sdp in this.ScheduleDataPoints)
            {
                dpt = sdp.Copy();
                sel.Add(dpt.Time, dpt);
            }

            return sel;
        }

        /// <summary>
        /// Returns CopySchedule's result typed as IBaseElement, to satisfy the interface.
        /// </summary>
        public IBaseElement Copy()
        {
            return CopySchedule();
        }

        /// <summary>
        /// The default 0 and 86400 points of the new schedule are cleared, so the source's own
        /// points at those times are copied.
        /// </summary>
        public DaySchedule CopySchedule()
        {
            // The unit type goes in through the constructor because UnitType has no setter. The
            // name, description, shape indicator and unit code are then set one by one.
            DaySchedule ds = new DaySchedule(this.utyp);
            ds.Description = this.Description;
            ds.Name = this.Name;
            ds.ShapeIndicator = this.ShapeIndicator;
            ds.ucnv = this.ucnv;
            ds.ScheduleDataPoints.Clear();

            ScheduleDataPoint dpt;
            foreach (ScheduleDataPoint sdp in this.ScheduleDataPoints)
            {
                dpt = sdp.Copy();
                ds.ScheduleDataPoints.Add(dpt.Time, dpt);
            }

            return ds;
        }
    }
}
