using ContamBase.nsTime;

namespace ContamBase.nsElements
{
	public class LimitDataPoint
	{
		
		public int Duration;
		public float Concentration;
		
		public LimitDataPoint(string Duration, float Concentration)
		{
			// Duration is stored as an integer time value parsed from the time string.
			this.Duration = ContamBase.nsTime.TimeUtilities.StringTimeToIntTime(Duration);
			this.Concentration = Concentration;
		}
		
		public override string ToString()
		{
			return this.Duration.ToString() + ", " + this.Concentration;
		}
	}
}
