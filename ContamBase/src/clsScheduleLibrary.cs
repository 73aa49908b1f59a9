/*
 * Keeps the project's day and week schedules in name-sorted lists and reads and writes their
 * sections of a project file, each closed by -999. dschd_read must run before wschd_read, since
 * week schedules resolve their twelve day numbers through the day schedules kept in file order. On
 * save, each schedule is numbered by its position in the sorted list plus 1, and week schedules
 * write their days in that same numbering, so saved numbers can differ from those read.
 */
using ContamBase.nsElements;
using ContamBase.nsExtensionMethods;

namespace ContamBase
{
	public class clsScheduleLibrary
	{
		
		private SortedElementList<ElementName, IDaySchedule> dayScheduleList;
		
		private SortedElementList<ElementName, WeekSchedule> weekScheduleList;
		
		/// <summary>
		/// The day schedules in the order of the file last read, which the week schedules' day
		/// numbers refer to.
		/// </summary>
		private System.Collections.Generic.List<IDaySchedule> daySchedulesInFileOrder = new System.Collections.Generic.List<IDaySchedule>();
		
		public SortedElementList<ElementName, IDaySchedule> DayScheduleList
		{
			get
			{
				return dayScheduleList;
			}
		}
		
		public SortedElementList<ElementName, WeekSchedule> WeekScheduleList
		{
			get
			{
				return weekScheduleList;
			}
		}
		
		public clsScheduleLibrary()
		{

			dayScheduleList = new SortedElementList<ElementName, IDaySchedule>();
			weekScheduleList = new SortedElementList<ElementName, ContamBase.nsElements.WeekSchedule>();
		}
		
		/// <summary>
		/// Clears both day lists, then reads per schedule a line of number, point count, shape,
		/// unit type, units and name, a description line, and one time-value line per point. A
		/// number differing from its 1-based position raises an error.
		/// </summary>
		public void dschd_read(clsBribemexReader FileReader)
		{
			int ndsch = FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "number of day schedules", "day schedule data");
			DayScheduleList.Clear();
			daySchedulesInFileOrder.Clear();
			for (int i = 1; i <= ndsch; i++)
			{
				int j = FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "number", "day schedule data");
				if (j != i)
				{
					clsProject.MessagePasser.RaiseError(2,"Day-schedule number mis-match: " + i.ToString());
				}
					
				short np = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "number of datapoints", "day schedule data");
				short s = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "shape", "day schedule data");
				short utype = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "unit type", "day schedule data");
				DaySchedule ds = new DaySchedule((ScheduleUnitTypes)utype);
				ds.ShapeIndicator = s;
				ds.Units = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "units", "day schedule data");
				ds.Name = FileReader.ReadString(clsBribemexReader.ReadTypes.nextword);
				ds.Description = FileReader.ReadString(clsBribemexReader.ReadTypes.allofnextline);
				ds.ScheduleDataPoints.Clear();
				
				for (int k = 0; k < np; k++)
				{
					string time = FileReader.ReadString(clsBribemexReader.ReadTypes.firstwordnextline);
					float val = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "value", "schedule datapoint data");
					ScheduleDataPoint sdp = new ScheduleDataPoint(time, val, ds.UnitType);
					ds.ScheduleDataPoints.Add(sdp.Time, sdp);
				}
				DayScheduleList.Add(ds.NameElement, ds);
				// Kept in read order so week schedule day numbers can refer to it after the sorted
				// list reorders by name.
				daySchedulesInFileOrder.Add(ds);
			}
			
			// this is the section end indicator.
			if (FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "section end indicator", "day schedule section") != -999)
			{
				// The line after the last schedule must hold -999; anything else raises a read
				// error.
				clsProject.MessagePasser.RaiseError(2, "PRJ read error; see LOG file");
			}
		}
		
		/// <summary>
		/// Each week schedule has a header line like a day schedule's, a description line, then
		/// twelve day schedule numbers; a number outside 1 to the count of day schedules read
		/// raises an error and leaves that slot unset.
		/// </summary>
		public void wschd_read(clsBribemexReader FileReader)
		{
			int i;
			int j;
			int nwsch = FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "number of week schedules", "week schedule data");
			WeekScheduleList.Clear();
			for (i = 1; i <= nwsch; i++)
			{
				int k = FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "week schedule number", "week schedule data");
				if (k != i)
				{
					clsProject.MessagePasser.RaiseError(2,"Week-schedule number mis-match: " + i.ToString());
				}
					
				short utype = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "unit type", "week schedule data");
				WeekSchedule ws = new WeekSchedule(utype);
				ws.ucnv = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "units", "week schedule data");
				ws.Name = FileReader.ReadString(clsBribemexReader.ReadTypes.nextword);
				ws.Description = FileReader.ReadString(clsBribemexReader.ReadTypes.allofnextline);
				for (j = 0; j < 12; j++)
				{
					int d = FileReader.ReadInteger(clsBribemexReader.ReadTypes.nextword, "day schedule number", "week schedule data");
					if (d < 1 || d > daySchedulesInFileOrder.Count)
					{
						clsProject.MessagePasser.RaiseError(2, "Bad day-schedule: " + d.ToString());
					}
					else
					{
						// File numbers are 1-based positions in the file's day list, hence d - 1.
						ws.SetDaySchedule(j, (DaySchedule)daySchedulesInFileOrder[d - 1]);
					}
				}
				WeekScheduleList.Add(ws.NameElement, ws);
			}
			
			// this is the section end indicator.
			if (FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "section end indicator", "week schedule section") != -999)
			{
				clsProject.MessagePasser.RaiseError(2, "PRJ read error; see LOG file");
			}
		}
		
		public void dschd_save(System.IO.StreamWriter SWriter)
		{
			int i;
			int j;
			// Writes the count, a column heading only when there are schedules, then per schedule
			// a header with the name, the description on the next line, and its time-value points.
			SWriter.WriteLine("{0} ! day-schedules:", DayScheduleList.Count);
			if (DayScheduleList.Count > 0)
				SWriter.WriteLine("! # npts shap utyp ucnv name");
			for (i = 0; i < DayScheduleList.Count; i++)
			{
				IDaySchedule d = DayScheduleList.Values[i];
				// Name and NewLine are joined so that one WriteLine puts the description on the
				// following line.
				SWriter.WriteLine("{0,3} {1,4} {2,4} {3,4} {4,4} {5}{6}", i + 1, d.ScheduleDataPoints.Count, System.Convert.ToInt32(d.ShapeIndicator), System.Convert.ToInt32(d.UnitType), d.Units, d.Name + System.Environment.NewLine, d.Description);
				for (j = 0; j < d.ScheduleDataPoints.Count; j++)
				{
					ScheduleDataPoint dp = d.ScheduleDataPoints.Values[j];
					SWriter.WriteLine(" {0} {1}", nsTime.TimeUtilities.IntTimeToStringTime(dp.Time), dp.Value.ToIG6String());
				}
			}
			SWriter.WriteLine("{0}", -999);
		}
		
		public void wschd_save(System.IO.StreamWriter SWriter)
		{
			int i;
			int j;
			int k;
			SWriter.WriteLine("{0} ! week-schedules:", WeekScheduleList.Count);
			if (WeekScheduleList.Count > 0)
				SWriter.WriteLine("! # utyp ucnv name");
			for (i = 0; i < WeekScheduleList.Count; i++)
			{
				WeekSchedule w = WeekScheduleList.Values[i];
				SWriter.WriteLine("{0,3} {1,4} {2,4} {3}{4}", i + 1, w.utyp, w.ucnv, w.Name + System.Environment.NewLine, w.Description);
				// All twelve day slots go on one line, as wschd_read expects.
				for (j = 0; j < 12; j++)
				{
					// The error is raised and the empty slot is written as 0.
					if (w.GetDaySchedule(j) == null)
					{
						clsProject.MessagePasser.RaiseError(2, "Bad week-schedule: " + w.Name);
						SWriter.Write(" {0}", 0);
						continue;
					}
					// Matches the numbering written by dschd_save: a day schedule at sorted index
					// 2 is written as 3.
					k = DayScheduleList.IndexOfKey(w.GetDaySchedule(j).NameElement);
					SWriter.Write(" {0}", k + 1);
				}
				SWriter.WriteLine();
			}
			SWriter.WriteLine("{0}", -999);
		}
		
		/// <summary>
		/// Numbers are 1-based: number 1 gives the first schedule in name order.
		/// </summary>
		public WeekSchedule GetWeekScheduleByNumber(int number)
		{
			return WeekScheduleList.Values[number - 1];
		}
		public IDaySchedule GetDayScheduleByNumber(int number)
		{
			return DayScheduleList.Values[number - 1];
		}
		public WeekSchedule GetWeekScheduleByName(string name)
		{
			return WeekScheduleList[new ElementName(name)];
		}
		/// <summary>
		/// Returns the 1-based position in name order, as used in the saved file.
		/// </summary>
		public int GetWeekScheduleNumberByName(string name)
		{
			return WeekScheduleList.IndexOfKey(new ElementName(name)) + 1;
		}
		public int GetDayScheduleNumberByName(string name)
		{
			return DayScheduleList.IndexOfKey(new ElementName(name)) + 1;
		}
		public IDaySchedule GetDayScheduleByName(string name)
		{
			return DayScheduleList[new ElementName(name)];
		}
	}
}
