using System;
using System.Linq;
using System.ComponentModel;

namespace ContamBase.nsElements
{
    /// <summary>
    /// This class defines week schedules for general in CONTAM.
    /// I.E. scheduling of airflows, sources of all types, etc
    /// etc
    /// </summary>
    public class WeekSchedule : BaseElement, System.IComparable<WeekSchedule>
    {
        internal int used; //used is purely internal
        public short ucnv;

        public short utyp; //this is public at this point...

        /// <summary>
        /// Constructor for a week schedule
        /// </summary>
        /// <param name="UnitType">The type of units being schedule (See UnitLibrary for enumUnitConverter values)</param>
        public WeekSchedule(short UnitType) :
            base(ElementGroup.WeekSchedule)
        {
            this.utyp = UnitType;
            // Twelve day-schedule slots, indexes 0 to 11, all null until they are set.
            this.pds = new DaySchedule[12];
        }
        /// <summary>
        /// This returns a particular daily schedule item from the weekly schedule list
        /// </summary>
        /// <param name="index">The index to retrieve</param>
        /// <returns></returns>
        public DaySchedule GetDaySchedule(int index)
        {
            // An index outside 0 to 11 returns null instead of throwing.
            if ((index >= 0) && (index <= 11))
            {
                return this.pds[index];
            }
            return null;
        }

        /// <summary>
        /// Sets a particular daily schedule value to a daily schedule
        /// </summary>
        /// <param name="index">The particular item in the list to replace</param>
        /// <param name="sched">The schedule to replace it with</param>
        public void SetDaySchedule(int index, DaySchedule sched)
        {
            // Indexes outside 0 to 11 are silently ignored.
            if ((index >= 0) && (index <= 11))
            {
                this.pds[index] = sched;
            }
        }
        /// <summary>
        /// IComparable implementation
        /// </summary>
        int IComparable<WeekSchedule>.CompareTo(WeekSchedule ws)
        {
            // Only names are compared, so two schedules with the same name sort as equal.
            return BaseElement.CompareNames(this.Name, ws.Name);
        }
        /// <summary>
        /// Copies this weekly schedule to form a brand new one
        /// using a deep copy method
        /// </summary>
        public WeekSchedule Copy()
        {
            WeekSchedule newWeek = new WeekSchedule(this.utyp);
            newWeek.Description = this.Description;
            newWeek.Name = this.Name;
            // Every slot must hold a schedule, because a null slot throws a NullReferenceException
            // here.
            for (int i = 0; i < 12; i++) newWeek.pds[i] = this.pds[i].CopySchedule(); //deep copy of each element in the scheuldle
            newWeek.ucnv = this.ucnv;
            return newWeek;
        }

        #region PrivateData

        /// <summary>
        /// set/get the daily schedule list (12 items)
        /// </summary>
        private DaySchedule[] pds; //private data
        #endregion //end private data section
    }
}
