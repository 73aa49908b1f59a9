/*
 * Writes a species concentration file: a header with a description, start and end dates and
 * species names, then one tab-separated row per date and time with a value for each species.
 * CtmFileSave runs three steps in a fixed order. BuildDatapointList merges two midnight points per
 * day of the date range with every point any species already has. AddNeededDatapointsToSpecies
 * adds each missing merged point to each species, estimating its value from neighbours.
 * FillDatapointList then rebuilds the merged list and copies each species's values into its
 * column. Saving changes the species' own point lists in place.
 */
using System;
using System.Linq;
using System.IO;
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsTime;
using ContamBase.nsDate;
using ContamBase.nsExtensionMethods;

namespace ContamBase
{
    /// <summary>
    /// Holds the file's header values and species; datapoints is replaced during each save, so it
    /// reflects only the last one.
    /// </summary>
    public class clsCtmFile
    {
        const string ctmversion = "2.0";

        public string description;
        /// <summary>
        /// startDate and endDate are day-of-year numbers as formatted by
        /// DateUtilities.IntDateXToStringDateX; an end before the start means the range runs past
        /// year end.
        /// </summary>
        public short startDate;
        public short endDate;

        public clsCtmFileDataPointList datapoints;
        public SortedElementList<ElementName, clsCtmFileSpecies> species;

        public clsCtmFile()
        {
            species = new SortedElementList<ElementName, clsCtmFileSpecies>();
        }

        /// <summary>
        /// Returns true without writing anything when the extension is not exactly ".ctm", and
        /// false once the file is written; the comparison is case-sensitive, so ".CTM" is refused.
        /// </summary>
        public bool CtmFileSave(string ctmFileName)
        {
            int i;

            if (Path.GetExtension(ctmFileName) != ".ctm")
                return true;

            using (StreamWriter s = FileIO.GetOutputStream(ctmFileName, false))
            {
                s.WriteLine("SpeciesFile " + "ContamW" + " " + "2.0");
                s.WriteLine(description);
                s.WriteLine(DateUtilities.IntDateXToStringDateX(startDate) + " !start-of-file date");
                s.WriteLine(DateUtilities.IntDateXToStringDateX(endDate) + " !end-of-file date");
                s.WriteLine(species.Count.ToString() + " !number of species");
                string hdr = "";
                // Species are written in sorted order, and the same index i picks each species's
                // column in FillDatapointList, so header names and columns line up.
                for (i = 0; i < species.Count; i++)
                {
                    clsCtmFileSpecies thisSpecies = species.Values[i];
                    s.WriteLine(thisSpecies.spcs.Name);
                    hdr += thisSpecies.spcs.Name + "\t";
                }
                s.WriteLine("!Date\tTime\t" + hdr);

                // These three calls must run in this order: the fill step expects every species to
                // hold every merged point already, or the missing cells stay 0.
                this.BuildDatapointList();

                this.AddNeededDatapointsToSpecies();

                this.FillDatapointList();

                for (i = 0; i < datapoints.NumberOfDataPoints; i++)
                {
                    clsCtmFileDataPoint thisDatapoint = datapoints.GetDataPointByIndex(i);
                    // Dates past 365 from a wrapped range are folded back into the year, so day
                    // 375 prints as 1/10.
                    s.Write("{0}\t{1}\t", DateUtilities.IntDateXToStringDateX((short)((thisDatapoint.date - 1) % 365 + 1)), TimeUtilities.IntTimeToStringTime(thisDatapoint.time));
                    for (int j = 0; j < thisDatapoint.concs.GetLength(0); j++)
                        s.Write("{0}\t", thisDatapoint.concs[j].ToIG6String());
                    s.WriteLine();
                }
            }

            return false;
        }
        /// <summary>
        /// For species i, finds or creates the row at each of its dates and times and stores its
        /// value in concs[i]; each row has one slot per species, zero until filled.
        /// </summary>
        private void FillDatapointList()
        {
            datapoints = new clsCtmFileDataPointList();

            for (int i = 0; i < species.Count; i++)
            {
                int j;
                clsCtmFileSpecies thisSpecies = species.Values[i];
                for (j = 0; j < thisSpecies.datapoints.NumberOfDataPoints; j++)
                {
                    int n;
                    clsCtmFileDataPoint thisCtmFileDataPoint = thisSpecies.datapoints.GetDataPointByIndex(j);
                    n = this.datapoints.IndexOfDataPoint(thisCtmFileDataPoint);
                    clsCtmFileDataPoint dpt;
                    if (n == -1)
                    {
                        dpt = new clsCtmFileDataPoint(species.Count);
                        dpt.date = thisCtmFileDataPoint.date;
                        dpt.time = thisCtmFileDataPoint.time;
                        this.datapoints.AddDataPoint(dpt);
                    }
                    else
                        dpt = datapoints.GetDataPointByIndex(n);
                    dpt.concs[i] = thisCtmFileDataPoint.conc;
                }
            }
        }

        /// <summary>
        /// Starts with time 0 and time 86400 of each day from startDate to the possibly extended
        /// end, then adds any species point whose date and time are not yet present, so each date
        /// and time appears once. For start 10 and end 12 this gives six points before species
        /// points are added.
        /// </summary>
        private void BuildDatapointList()
        {
            datapoints = new clsCtmFileDataPointList();
            int i;
            int j;
            // A range that wraps past year end is extended, so start 350 and end 10 run days 350
            // through 375; CtmFileSave writes day 366 as 1/1.
            int nd = endDate < startDate ? endDate + 365 : endDate;
            int n;
            for (short d = startDate; d <= nd; d++)
            {
                clsCtmFileDataPoint dp2 = new clsCtmFileDataPoint(species.Count);
                dp2.date = d;
                dp2.time = 0;
                datapoints.AddDataPoint(dp2);

                dp2 = new clsCtmFileDataPoint(species.Count);
                dp2.date = d;
                dp2.time = 86400;
                datapoints.AddDataPoint(dp2);
            }

            for (i = 0; i < species.Count; i++)
            {
                clsCtmFileSpecies thisSpecies = species.Values[i];
                for (j = 0; j < thisSpecies.datapoints.NumberOfDataPoints; j++)
                {
                    clsCtmFileDataPoint thispt = thisSpecies.datapoints.GetDataPointByIndex(j);
                    n = datapoints.IndexOfDataPoint(thispt);
                    if (n == -1)
                    {
                        clsCtmFileDataPoint dp = new clsCtmFileDataPoint(species.Count);
                        dp.date = thispt.date;
                        dp.time = thispt.time;
                        datapoints.AddDataPoint(dp);
                    }
                }

            }
        }

        /// <summary>
        /// For each merged point and each species that lacks it, adds a point to the species and
        /// sets its value from its new neighbours in that species's sorted list: a new first point
        /// copies the next value, a new last point copies the previous one, and an inner point is
        /// interpolated linearly over elapsed seconds and clamped at zero.
        /// </summary>
        private void AddNeededDatapointsToSpecies()
        {
            for (int d = 0; d < datapoints.NumberOfDataPoints; d++)
            {
                int j;
                int n;
                clsCtmFileDataPoint thispt = datapoints.GetDataPointByIndex(d);
                for (j = 0; j < species.Count; j++)
                {
                    clsCtmFileSpecies spc = species.Values[j];

                    n = spc.datapoints.IndexOfDataPoint(thispt);
                    if (n == -1)
                    {
                        clsCtmFileDataPoint dp = new clsCtmFileDataPoint();
                        dp.date = thispt.date;
                        dp.time = thispt.time;
                        spc.datapoints.AddDataPoint(dp);
                        // The position is looked up after insertion because the sorted list places
                        // the new point by date and then time.
                        int ndl = spc.datapoints.IndexOfDataPoint(dp);
                        if (ndl == 0)
                        {
                            // first time
                            dp.conc = spc.datapoints.GetDataPointByIndex(1).conc;
                        }
                        else if (ndl == spc.datapoints.NumberOfDataPoints - 1)
                        {
                            // last time
                            dp.conc = spc.datapoints.GetDataPointByIndex(spc.datapoints.NumberOfDataPoints - 2).conc;
                        }
                        else
                        {
                            clsCtmFileDataPoint before = spc.datapoints.GetDataPointByIndex(ndl - 1);
                            clsCtmFileDataPoint after = spc.datapoints.GetDataPointByIndex(ndl + 1);

                            if (before.conc == after.conc)
                            {
                                // only need to extrapolate
                                dp.conc = before.conc;
                                continue;
                            }

                            // spans before and after, so do linear interpolation

                            // first figure out the deltatime in seconds between points
                            int deltatime;
                            // Elapsed seconds count each time as seconds into its own day, so day
                            // 5 time 0 to day 6 time 43200 gives 86400 + 43200 + 86400 * 0 =
                            // 129600.
                            if (before.date == after.date)
                                deltatime = after.time - before.time;
                            else
                            {
                                deltatime = 86400 - before.time + after.time;
                                deltatime += 86400 * (after.date - 1 - before.date);
                            }
                            float m = (after.conc - before.conc) / deltatime;
                            // The time from before to the new point is counted the same way.
                            int dt = dp.date == before.date ? dp.time - before.time : 86400 - before.time + dp.time + 86400 * (dp.date - 1 - before.date);
                            // Continuing that example with values 0 and 3, a new point at day 5
                            // time 86400 has dt 86400 and gets 3 * 86400 / 129600 = 2.
                            float y = before.conc + m * dt;
                            if (y < 0)
                                y = 0;
                            dp.conc = y;
                        }
                    }
                }
            }
        }
    }

    /// <summary>
    /// Keeps points sorted by date, then time, using the point objects themselves as keys.
    /// </summary>
    public class clsCtmFileDataPointList
    {
        SortedElementList<clsCtmFileDataPoint, clsCtmFileDataPoint> datapoints;

        public clsCtmFileDataPointList()
        {
            this.datapoints = new SortedElementList<clsCtmFileDataPoint, clsCtmFileDataPoint>();
        }

        public void AddDataPoint(clsCtmFileDataPoint dpt)
        {
            this.datapoints.Add(dpt, dpt);
        }

        public int NumberOfDataPoints { get { return this.datapoints.Count; } }

        public clsCtmFileDataPoint GetDataPointByIndex(int index)
        {
            return this.datapoints.Values[index];
        }

        /// <summary>
        /// Finds the point at the same date and time, whichever object holds it.
        /// </summary>
        public int IndexOfDataPoint(clsCtmFileDataPoint dpt)
        {
            // Each call copies the values into a new list and scans it in order, so a lookup costs
            // time in proportion to the list length.
            return this.datapoints.Values.ToList().FindIndex(p => p.date == dpt.date && p.time == dpt.time);
        }
    }

    /// <summary>
    /// Pairs a species with its own list of timed values; instances sort by species name via
    /// BaseElement.CompareNames.
    /// </summary>
    public class clsCtmFileSpecies : IComparable<clsCtmFileSpecies>
    {
        private Species Spcs;
        public clsCtmFileDataPointList datapoints;
        #region Properties
        public Species spcs { get { return this.Spcs; } }
        #endregion
        public clsCtmFileSpecies(Species spcs)
        {
            this.Spcs = spcs;
            datapoints = new clsCtmFileDataPointList();
        }

        public override string ToString()
        {
            return this.Spcs.Name;
        }

        #region Method implementations, IComparable
        int IComparable<clsCtmFileSpecies>.CompareTo(clsCtmFileSpecies ctm)
        {
            return BaseElement.CompareNames(spcs.Name, ctm.spcs.Name);
        }
        #endregion

    }

    /// <summary>
    /// One timed value: species lists use conc, while rows of the merged list use concs, with one
    /// slot per species.
    /// </summary>
    public class clsCtmFileDataPoint : IComparable<clsCtmFileDataPoint>
    {
        public short date;
        public int time;
        public float conc;
        public float[] concs;
        public clsCtmFileDataPoint() { }
        public clsCtmFileDataPoint(int nspcs)
        {
            concs = new float[nspcs];
        }
        #region Method implementations, IComparable
        /// <summary>
        /// Orders by date, then time, so time 86400 of one day sorts before time 0 of the next even
        /// though both mark the same midnight.
        /// </summary>
        int IComparable<clsCtmFileDataPoint>.CompareTo(clsCtmFileDataPoint pt)
        {
            if (this.date == pt.date)
            {
                if (this.time == pt.time)
                {
                    return 0;
                }
                else if (this.time > pt.time)
                    return 1;
                else
                    return -1;
            }
            else if (this.date > pt.date)
            {
                return 1;
            }
            return -1;
        }
        #endregion
    }
}
