using System;

namespace ContamBase.nsElements
{
    /// <summary>
    /// Points sort by Time only, and Value plays no part in the order.
    /// </summary>
    public class ScheduleDataPoint : IComparable<ScheduleDataPoint>
    {
        #region Properties

        /// <summary>
        /// Mixing hhmm and hhmmss values in one schedule breaks the ordering. For example, 1330
        /// (13:30) sorts below 120000 (12:00).
        /// </summary>
        private int time;

        /// <summary>
        /// The Time sector the DataPoint is in.
        /// The Time is formated as an integer as hhmmss or hhmm.  
        /// A zero (0) value represents the end (24:00) of the day cycle.
        /// </summary>
        public int Time
        {
            get
            {
                return time;
            }
            set
            {
                time = value;
            }
        }

        private float value;

        /// <summary>
        /// The value the DataPoint carries.
        /// </summary>
        public float Value
        {
            get
            {
                return value;
            }
            set
            {
                this.value = value;
            }
        }

        /// <summary>
        /// The Data Point Type this data point has been constructed with.
        /// </summary>
        public ScheduleUnitTypes PointType { get { return pointType; } }
        /// <summary>
        /// The Data Point Type this data point has been constructed with.
        /// </summary>
        private ScheduleUnitTypes pointType = ScheduleUnitTypes.unitless;
        #endregion

        /// <summary>
        /// Main Constructor.
        /// </summary>
        /// <param name="time">The time at which the Data Point exists. (Must not be null)</param>
        /// <param name="value">The data value at that time.</param>
        /// <param name="dataPointType">The Type of data that is being stored, so that validation can occur.</param>
        public ScheduleDataPoint(int time, float value,ScheduleUnitTypes dataPointType)
        {
            Time = time;
            pointType = dataPointType;
            Value = value;
        }

        /// <summary>
        /// Alternate Constructor.
        /// </summary>
        /// <param name="time">The time at which the Data Point exists. (Must not be null)</param>
        /// <param name="value">The data value at that time.</param>
        /// <param name="dataPointType">The Type of data that is being stored, so that validation can occur.</param>
        public ScheduleDataPoint(string time, float value,ScheduleUnitTypes dataPointType)
        {
            // The text time is turned into the same integer form that Time holds.
            Time = ContamBase.nsTime.TimeUtilities.StringTimeToIntTime(time);
            pointType = dataPointType;
            Value = value;
        }

        /// <summary>
        /// Copy constructor.
        /// </summary>
        /// <param name="dataPointType">The data point type of the new data point.</param>
        private ScheduleDataPoint(ScheduleUnitTypes dataPointType)
        {
            // Value 273 is only a starting value, and Copy overwrites it at once. Time stays 0
            // until it is set.
            pointType = dataPointType;
            Value = 273;
        }

        #region IComparable<ScheduleDataPoint> Members

        /// <summary>
        /// Used for Sorting.
        /// </summary>
        /// <param name="dpt"></param>
        /// <returns></returns>
        int IComparable<ScheduleDataPoint>.CompareTo(ScheduleDataPoint dpt)
        {
            // Points with the same Time compare equal whatever their Value. A Time of 0 stands for
            // 24:00 but still sorts before every other time.
            if (Time == dpt.Time)
                return 0;

            if (Time > dpt.Time)
                return 1;

            return -1;
        }
        #endregion

        /// <summary>
        /// Copy method.
        /// </summary>
        /// <returns></returns>
        public ScheduleDataPoint Copy()
        {
            // PointType has no setter, so the private constructor is the only way to carry it into
            // the copy.
            var newPoint = new ScheduleDataPoint(this.pointType) { Time = this.Time, Value = this.Value };
            return newPoint;
        }
    }
}
