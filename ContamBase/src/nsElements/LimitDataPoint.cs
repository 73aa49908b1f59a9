/*
 * Pairs a duration, parsed from a time string into an integer time, with a concentration; points
 * compare by duration alone, so two points with equal durations compare as equal whatever their
 * concentrations.
 */
using System;
using ContamBase.nsTime;

namespace ContamBase.nsElements
{
	/// <summary>
	/// Points sort by duration.
	/// </summary>
	public class LimitDataPoint : IComparable<LimitDataPoint>
	{
		
		public int Duration;
		public float Concentration;
		
		public LimitDataPoint(string Duration, float Concentration)
		{
			this.Duration = ContamBase.nsTime.TimeUtilities.StringTimeToIntTime(Duration);
			this.Concentration = Concentration;
		}
		
		int IComparable<LimitDataPoint>.CompareTo(LimitDataPoint other)
		{
			return Duration.CompareTo(other.Duration);
		}

		public override string ToString()
		{
			return this.Duration.ToString() + ", " + this.Concentration;
		}
	}
}
