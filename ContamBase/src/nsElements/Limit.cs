/*
 * A limit element tied to a species by name, holding int-keyed LimitDataPoint values that it can
 * write out as text.
 */
using System.IO;
using System.Xml.Serialization;
using ContamBase.nsExtensionMethods;
using ContamBase.nsTime;

namespace ContamBase.nsElements
{
    public class Limit : BaseElement
    {
        public string SpeciesName;
        public SortedElementList<int, LimitDataPoint> LimitDataPoints;

        public Limit(string Name, string SpeciesName) : base (ElementGroup.Limit, Name, "")
        {
            this.SpeciesName = SpeciesName;
            this.LimitDataPoints = new SortedElementList<int, LimitDataPoint>();
        }

        /// <summary>
        /// Writes one line per point, in the order of the list's Values. Each line holds the
        /// Duration as a time string from TimeUtilities, a space, then the Concentration formatted
        /// by ToIG6String.
        /// </summary>
        public void WriteLimitDataPoints(StreamWriter writer)
        {
            foreach (LimitDataPoint LDPointValue in this.LimitDataPoints.Values)
            {
                writer.WriteLine(TimeUtilities.IntTimeToStringTime(LDPointValue.Duration) + " " + LDPointValue.Concentration.ToIG6String());
            }
        }
    }
}
