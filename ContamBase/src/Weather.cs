/*
 * Loads a weather file into per-day date records and a list of timed weather records, and offers
 * psychrometric helpers. ReadWeatherFile checks a three-word header, reads a description, a start
 * and end day of year, one date record per day in that span, then one weather record per line to
 * end of file. The static psydpw turns a humidity ratio and barometric pressure into a partial
 * pressure and solves satpt backwards for the matching temperature; satpt counts its clamped or
 * out-of-range cases in the shared psyerr array.
 */
using System;
using System.Collections.Generic;
using System.IO;
using ContamBase.nsDate;
using ContamBase.nsTime;

namespace ContamBase
{
	public class Weather
	{
		/// <summary>
		/// Counters by case: 0 and 1 for an inverse-search target beyond the 203 or 373 bracket
		/// ends, 2 and 3 for a forward input clamped up to 203 or down to 373; the other slots are
		/// not touched here.
		/// </summary>
		private static int[] psyerr = new int[8];
		private const float MasRat = 0.62472f;
		public class WeatherRecord
		{
			public short Date;
			
			public int Time;
			
			public float Temperature;
			
			public float AbsPressure;
			
			public float WindSpeed;
			
			public float WindDirection;
			
			public float HumidityRatio;
			
			public float TotalHorizontalSolarFlux;
			
			public float DirectNormalSolarFlux;
			
			public float EffectiveSkyTemperature;
			
			public float RainIndicator;
			
			public float SnowIndicator;
		}
		public class DateRecord
		{
			
			public short DayOfYear;
			
			public short DayOfWeek;
			
			public short DayType;
			
			public short DaylightSavingsTime;
			
			public float GroundTemperature;
		}
		
		public string Description;
		
		public int StartDoy;
		
		public int EndDoy;
		
		public DateRecord[] DateRecords;
		
		public List<WeatherRecord> WeatherRecords;
		
		public int DaysInFile
		{
			get
			{
				if (StartDoy <= EndDoy)
				{
					return EndDoy - StartDoy + 1;
				}
				// A span that wraps past year end counts a 365-day year: StartDoy 335 and EndDoy
				// 31 give 365 - 335 + 31 + 1 = 62 days.
				return 365 - StartDoy + EndDoy + 1;
			}
		}
		
		public Weather()
		{
			WeatherRecords = new List<WeatherRecord>();
		}
		
		public static float psydpw(float w, float pb)
		{
			float pw = pb * w / (MasRat + w);
			float psydpw = satpt(1, pw);
			return psydpw;
		}
		
		/// <summary>
		/// With i = 0, returns the exponential of a fit in x, with x clamped to [203, 373] and
		/// separate coefficients below and above 273.16. With any other i, finds the x in [203,
		/// 373] where the i = 0 form equals the given value, by regula falsi that halves the kept
		/// end's value when the same end is kept twice in a row; it returns the midpoint of the
		/// final bracket, or the trial point on an exact hit.
		/// </summary>
		private static float satpt(int i, float x)
		{
			float result = 0f;
			if (i != 0)
			{
				float fa;
				float fb;
				float fc;
				float fr;
				float a = 203f;
				float b = 373f;
				float eps = 0.00001f;
				fr = fa = satpt(0, a) - x;
				// The search assumes the i = 0 form rises with x, so a target at or below its
				// value at 203 returns 203, and one at or above its value at 373 returns 373.
				if (fa >= 0)
				{
					psyerr[0]++;
					return a;
				}
				fb = satpt(0, b) - x;
				if (fb <= 0)
				{
					psyerr[1]++;
					return b;
				}
				while (b - a > eps)
				{
					fc = fr;
					result = (fb * a - fa * b) / (fb - fa);
					fr = satpt(0, result) - x;
					if (fr == 0)
					{
						break;
					}
					if (fa * fr <= 0)
					{
						b = result;
						fb = fr;
						if (fc * fr > 0)
						{
							fa *= 0.5f;
						}
					}
					else
					{
						a = result;
						fa = fr;
						if (fc * fr > 0)
						{
							fb *= 0.5f;
						}
					}
					result = 0.5f * (a + b);
					// The stopping width is absolute near zero and relative otherwise, 1e-5 times
					// the midpoint.
					if (System.Math.Abs(result) < 1d)
					{
						eps = 0.00001f;
					}
					else
					{
						eps = 0.00001f * System.Math.Abs(result);
					}
				}
			}
			else
			{
				if (x < 203d)
				{
					psyerr[2]++;
					x = 203f;
				}
				if (x > 373d)
				{
					psyerr[3]++;
					x = 373f;
				}
				double psps;
				if (x < 273.16)
				{
					psps = x * (-0.009677843 + x * (6.2215701E-07 + x * (2.0747825E-09 - x * 9.484024E-13))) + 4.1635019 * System.Math.Log(x) - 5674.5359 / x + 6.3925247;
				}
				else
				{
					psps = x * (-0.048640239 + x * (4.1764768E-05 - x * 1.4452093E-08)) + 6.5459673 * System.Math.Log(x) - 5800.2206 / x + 1.3914993;
				}
				result = System.Convert.ToSingle(System.Math.Exp(psps));
			}
			return result;
		}
		
		/// <summary>
		/// Returns true when the file is not read: a header word differs from WeatherFile, ContamW
		/// or 2.0, or any read throws. Returns false on success, and also when a weather line
		/// yields no date string, keeping records read so far. Records are appended to
		/// WeatherRecords, which is not cleared here.
		/// </summary>
		public bool ReadWeatherFile(string FileName)
		{
			using (StreamReader Rdr = FileIO.GetInputStream(FileName))
			{
				try
				{
					clsBribemexReader WR = new clsBribemexReader(Rdr, false);
					string kw = WR.ReadString(clsBribemexReader.ReadTypes.nextword);
					if (kw != "WeatherFile") // not a IG6 weather file
					{
						return true;
					}
					kw = WR.ReadString(clsBribemexReader.ReadTypes.nextword);
					if (kw != "ContamW") // not a IG6 weather file
					{
						return true;
					}
					kw = WR.ReadString(clsBribemexReader.ReadTypes.nextword);
					if (kw != "2.0") // not a IG6 weather file
					{
						return true;
					}
					Description = WR.ReadString(clsBribemexReader.ReadTypes.allofnextline);
					StartDoy = DateUtilities.StringDateXToIntDateX(WR.ReadString(clsBribemexReader.ReadTypes.nextword));
					EndDoy = DateUtilities.StringDateXToIntDateX(WR.ReadString(clsBribemexReader.ReadTypes.nextword));
					// StartDoy and EndDoy must be set before this, since DaysInFile sizes the
					// array; each date record sits on its own line.
					DateRecords = new DateRecord[DaysInFile];
					for (int i = 0; i < DaysInFile; i++)
					{
						DateRecords[i] = new DateRecord();
						DateRecords[i].DayOfYear = DateUtilities.StringDateXToIntDateX(WR.ReadString(clsBribemexReader.ReadTypes.firstwordnextline));
						DateRecords[i].DayOfWeek = WR.ReadShort(clsBribemexReader.ReadTypes.nextword, "Day of The Week", "Date Record");
						DateRecords[i].DayType = WR.ReadShort(clsBribemexReader.ReadTypes.nextword, "Day Type", "Date Record");
						DateRecords[i].DaylightSavingsTime = WR.ReadShort(clsBribemexReader.ReadTypes.nextword, "Daylight Savings", "Date Record");
						DateRecords[i].GroundTemperature = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Ground Temperature", "Date Record");
					}
					
					while (!WR.EOF())
					{
						WeatherRecord wr = new WeatherRecord();
						string DateString = WR.ReadString(clsBribemexReader.ReadTypes.firstwordnextline);
						if (DateString == null)
							return false;
						wr.Date = DateUtilities.StringDateXToIntDateX(DateString);
						wr.Time = TimeUtilities.StringTimeToIntTime(WR.ReadString(clsBribemexReader.ReadTypes.nextword));
						wr.Temperature = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Ambient Temperature", "Weather Records");
						wr.AbsPressure = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Absolute Pressure", "Weather Records");
						wr.WindSpeed = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Wind Speed", "Weather Records");
						wr.WindDirection = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Wind Direction", "Weather Records");
						wr.HumidityRatio = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Humidity Ratio", "Weather Records");
						wr.TotalHorizontalSolarFlux = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Total Horizontal solar Flux ", "Weather Records");
						wr.DirectNormalSolarFlux = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Direct Normal Solar Flux ", "Weather Records");
						wr.EffectiveSkyTemperature = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Effective Sky Temperature ", "Weather Records");
						wr.RainIndicator = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Rain Indicator", "Weather Records");
						wr.SnowIndicator = WR.ReadSingle(clsBribemexReader.ReadTypes.nextword, "Snow Indicator", "Weather Records");
						WeatherRecords.Add(wr);
					}
				}
				catch
				{
					return true;
				}
			}
			return false;
		}

	}
}
