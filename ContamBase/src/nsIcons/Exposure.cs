using System.Collections.Generic;
using ContamBase.nsElements;

namespace ContamBase.nsIcons
{
    /// <summary>
    /// This class defines the exposure icon found in ConTams IconCollection
    /// Basically, the exposure betwen multiple zones (inter) and within zones (intra)
    /// over some time interval can be found using this icon.
    /// </summary>
    public class Exposure
    {
        public bool gen; //generation?
        public string desc; //description
        public OccupancySchedule[] odsch;  //occupancy schedule
        public List<GenerationData> ogd;  //generation data
        public float cgmlt; //conversion gain multiplier
        public WeekSchedule inhsch; //inhalation schedule
        public float inhmax; //breathing rate when scheduled
        public short u_inhmax;
        public float bodywt; //body weight
        public short u_bodywt;

        public Exposure()
        {
            // One occupancy schedule per day-type slot; entries start as null.
            this.odsch = new OccupancySchedule[12];
            this.cgmlt = 1.0f;
            this.inhmax = 0.0f;
            this.bodywt = 1.0f;
            this.ogd = new List<GenerationData>();
        }

        /// <summary>
        /// Copies this exposure icon and makes a whole new instance out of it
        /// </summary>
        public Exposure Copy()
        {
            Exposure ex = new Exposure();
            ex.bodywt = this.bodywt;
            ex.cgmlt = this.cgmlt;
            ex.desc = this.desc;
            ex.gen = this.gen;
            ex.inhmax = this.inhmax;
            // The inhalation schedule is shared by reference with the source rather than copied.
            ex.inhsch = this.inhsch;
            // Schedules are copied by reference, so the copy and the source share the same
            // OccupancySchedule objects.
            for (int i = 0; i < 12; i++) ex.odsch[i] = this.odsch[i]; //direct copy of values
            foreach (GenerationData g in this.ogd) ex.ogd.Add(g.Copy()); //deep copy of all data

            return ex;
        }
    }
}
