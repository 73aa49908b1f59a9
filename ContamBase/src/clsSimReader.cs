/*
 * Reads a binary simulation results file, laid out as a header, a cross-reference table and then
 * fixed-size records for every time step of every day, and copies the values into the project's
 * zones, junctions, paths, ducts and ambient object. SimOpen must run first: it checks the element
 * counts against the project, builds the node and link tables, and derives the record sizes and
 * offsets that every sim read method combines with the current day offset and time index before
 * seeking. The current position is the pair date and time_index, moved by SetTimeIndex, SetDate
 * and SetTime, which recompute the day offset and step count and raise DateTimeValueChange.
 * GetItemDataOverTime walks that position across a range to build a time series and then restores
 * it, while ReadRxr and ReadRz1 read a separate pair of files holding per-cell concentrations of
 * one-dimensional zones.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using ContamBase.nsDate;
using ContamBase.nsIcons;
using ContamBase.nsTime;

namespace ContamBase
{
    /// <summary>
    /// Holds one open results stream and a cursor over it; the sim read methods seek from offsets
    /// set in SimOpen and the day offset kept by set_day_ofst, so they give meaningful results only
    /// after a successful SimOpen.
    /// </summary>
    public class clsSimReader : ISimReader
    {
        #region declarations

        /// <summary>
        /// Selects one of the three floats that follow the record number in a node record, stored
        /// in the order temperature, pressure, density.
        /// </summary>
        public enum node_result { temp, press, density };
        /// <summary>
        /// Selects one of the three floats in a link record, stored in the order pressure
        /// difference, primary flow, alternate flow.
        /// </summary>
        public enum path_result { pressure_diff, Flow0, Flow1 };

        /// <summary>
        /// Describes one time-series request for GetItemDataOverTime: which result of which
        /// element, and the day and time range to cover.
        /// </summary>
        public struct DataNeeded
        {
            /// <summary>
            /// Each value pairs an element kind with a result; the switch in GetItemDataOverTime
            /// maps it to a mass, node or link read.
            /// </summary>
            public enum dataType
            {
                zoneconcentration,
                zonetemperature,
                zonepressure,
                zonedensity,
                jctconcentration,
                jcttemperature,
                jctpressure,
                jctdensity,
                termconcentration,
                termtemperature,
                termpressure,
                termdensity,
                ductprimaryflow,
                ductaltflow,
                ductpressure_diff,
                leakprimaryflow,
                leakaltflow,
                leakpressure_diff,
                pathprimaryflow,
                pathaltflow,
                pathpressure_diff,
                termprimaryflow,
                termaltflow,
                termpressure_diff
            }

            public dataType dtype;
            /// <summary>
            /// Matched against the element number stored in the node or link cross-reference table,
            /// not against a table position.
            /// </summary>
            public int iconNumber;
            /// <summary>
            /// Days are days of the year like dtres0 and dtres1; times are seconds since midnight.
            /// </summary>
            public short startDate;
            public int startTime;
            public short endDate;
            public int endTime;
            /// <summary>
            /// Zero-based contaminant position within a node's mass record; only the concentration
            /// types use it.
            /// </summary>
            public int ContamNumber;
        };

        /// <summary>
        /// Result of GetItemDataOverTime: two parallel lists with one value and one timestamp added
        /// per visited step, so entries at the same index belong together.
        /// </summary>
        public class itemData
        {
            public List<float> valueData;
            public List<DateTime> timeData;

            public itemData()
            {
                valueData = new List<float>();
                timeData = new List<DateTime>();
            }

        }

        /// <summary>
        /// Backing delegate of DateTimeValueChange, invoked with date, time index, day bounds, step
        /// count and end-of-sim flag after each cursor move.
        /// </summary>
        DateTimeChangeEventHandler ar;
        /// <summary>
        /// Project whose element lists receive results; set by SimOpen and used by every read that
        /// assigns to zones, junctions, paths, ducts or ambient.
        /// </summary>
        protected clsProject prj;
        string SimFileName;

        /// <summary>
        /// Header flags; a value of 1 means link, zone flow or contaminant mass records are present
        /// in each time-step record.
        /// </summary>
        int _PathData, _ZoneFlowData, _ZoneMassData;
        /// <summary>
        /// Seconds between stored time steps, read from the header.
        /// </summary>
        protected int tsres;
        int version;
        protected short dtres0;	// Starting Day
        protected int tmres0;		// Starting time
        protected short dtres1;		// Ending Day
        protected int tmres1;		// Ending Time
        /// <summary>
        /// Byte sizes of the weather, link, zone and mass sub-records, of a whole step record and
        /// of a day, plus byte offsets of the results start, the current day and the link, zone and
        /// mass blocks within a record.
        /// </summary>
        long _size_wsd, _size_fsd, _size_zsd, _size_csd, _size_res, _size_day,
             _ofst_res, _ofst_day, _ofst_fsd, _ofst_zsd, _ofst_csd;


        /// <summary>
        /// Current day of the year, 1 to 365.
        /// </summary>
        protected short date = 1;
        /// <summary>
        /// Steps in a full day counting both midnights.
        /// </summary>
        int _nstep_res;
        /// <summary>
        /// Last valid time index for the current day, as returned by set_day_ofst.
        /// </summary>
        protected int nstep;
        /// <summary>
        /// Current step within the day; step 0 is the day's first stored time.
        /// </summary>
        protected int time_index;
        int _nctm;
        int _nzone;
        /// <summary>
        /// Count of flow nodes in the cross-reference table, ambient included; the ambient has no
        /// zone record.
        /// </summary>
        int _nafnd;
        /// <summary>
        /// Count of contaminant mass nodes, ambient included in the same way.
        /// </summary>
        int _nccnd;
        /// <summary>
        /// Count of links, each with its own record.
        /// </summary>
        int _nafpt;
        int _njct;
        int _ndct;
        int _npath;


        /// <summary>
        /// Opened by SimOpen and closed by SimClose or by a failing SimOpen.
        /// </summary>
        FileStream SimStream;
        BinaryReader SimReader;

        /// <summary>
        /// Cross-reference tables in file record order, built by readxreftable; a list position is
        /// how the matching record is located.
        /// </summary>
        private List<LinkNode> myLinks;
        private List<AFNode> myFlowNodes;
        private List<AFNode> myMassNodes;

        // for 1D zone
        long _nstep_res_1D, _size_res_1D, _size_day_1D;
        int _time_list_1D, _dayofy_1D, _sim_time_1D, Date_end_1D, _time_end_1D;
        int _urzf_flag_1D, _urzm_flag_1D, _urz1_flag_1D, _nctm_1D, _nzone_1D, _nZ1D_1D, _nC1D_1D;
        /// <summary>
        /// Project zone numbers of the one-dimensional zones in rxr order; ReadRz1 reads cells in
        /// this order.
        /// </summary>
        int[] c1DZoneNumbers;

        #endregion

        #region ***SimReader Interface implementation***
        public clsSimReader()
        {
            date = 1; // day 1 until a sim file is opened
        }

        /// <summary>
        /// Creates an object of this type
        /// </summary>
        /// <returns>interface to the new object</returns>
        public virtual ISimReader CreateNew()
        {
            return new clsSimReader();
        }

        /// <summary>
        /// Duration in seconds between time steps
        /// </summary>
        public int TimeStep
        {
            get { return tsres; }
        }
        public int Version
        {
            get { return version; }
        }
        /// <summary>
        /// First day in the sim
        /// </summary>
        public short StartDate
        {
            get { return dtres0; }
        }
        /// <summary>
        /// Starting time of day in seconds
        /// </summary>
        public int StartTime
        {
            get { return tmres0; }
        }
        /// <summary>
        /// Last day in the sim
        /// </summary>
        public short EndDate
        {
            get { return dtres1; }
        }
        /// <summary>
        /// Ending time of day in seconds
        /// </summary>
        public int EndTime
        {
            get { return tmres1; }
        }
        public short DateIndex
        {
            get { return date; }
        }

        public int TimeIndex
        {
            get { return time_index; }
        }

        public string currentTimeString
        {
            get
            {
                // For tsres 600 and time index 3 on the first day with start 3600, the time is
                // 3*600+3600 = 5400 seconds.
                int time = TimeIndex * tsres;
                if (date == dtres0)
                    time += tmres0; // first day of a sim that doesn't start at time 0
                return TimeUtilities.IntTimeToStringTime(time);
            }
        }
        public int currentTime
        {
            get
            {
                // Same seconds value as currentTimeString before formatting; it can reach 86400 at
                // the last step of a day.
                int time = TimeIndex * tsres;
                if (date == dtres0)
                    time += tmres0; // first day of a sim that doesn't start at time 0
                return time;
            }
        }

        protected int NumberOfContams
        {
            get
            {
                return _nctm;
            }
        }

        public int nzone
        {
            get { return _nzone; }
        }

        public int njct
        {
            get { return _njct; }
        }

        public int ndct
        {
            get { return _ndct; }
        }

        public int npath
        {
            get { return this._npath; }
        }

        /// <summary>
        /// Subscribers are called after each change of date or time index with the new position and
        /// day bounds.
        /// </summary>
        public event DateTimeChangeEventHandler DateTimeValueChange
        {
            add
            {
                // Interlocked is used so that the events can be added asynchronously
                DateTimeChangeEventHandler arUpdate = ar;
                DateTimeChangeEventHandler arOld;
                // The loop retries when another thread replaced the delegate between reading ar
                // and the exchange, which CompareExchange reveals by returning something other
                // than arOld.
                do
                {
                    arOld = arUpdate;
                    DateTimeChangeEventHandler arNew = (DateTimeChangeEventHandler)Delegate.Combine(arOld, value);
                    arUpdate = Interlocked.CompareExchange(ref ar, arNew, arOld);
                }
                while (arUpdate != arOld);
            }
            remove
            {
                // Interlocked is used so that the events can be removed asynchronously
                DateTimeChangeEventHandler arUpdate = ar;
                DateTimeChangeEventHandler arOld;
                // Same retry scheme as add, with Delegate.Remove building the new delegate.
                do
                {
                    arOld = arUpdate;
                    DateTimeChangeEventHandler arNew = (DateTimeChangeEventHandler)Delegate.Remove(arOld, value);
                    arUpdate = Interlocked.CompareExchange(ref ar, arNew, arOld);
                } while (arUpdate != arOld);
            }
        }

        /// <summary>
        /// Read-only views over the lists built by readxreftable; each call wraps the current list,
        /// so they are usable only after a successful SimOpen.
        /// </summary>
        public System.Collections.ObjectModel.ReadOnlyCollection<LinkNode> Links
        {
            get { return new System.Collections.ObjectModel.ReadOnlyCollection<LinkNode>(myLinks); }
        }
        public System.Collections.ObjectModel.ReadOnlyCollection<AFNode> FlowNodes
        {
            get { return new System.Collections.ObjectModel.ReadOnlyCollection<AFNode>(myFlowNodes); }
        }
        public System.Collections.ObjectModel.ReadOnlyCollection<AFNode> MassNodes
        {
            get { return new System.Collections.ObjectModel.ReadOnlyCollection<AFNode>(myMassNodes); }
        }

        /// <summary>
        /// Number of days the sim covers, inclusive; a sim crossing the year end such as 300 to 17
        /// gives 365-300+17+1 = 83. Years are taken as 365 days.
        /// </summary>
        protected int OverallDeltaDays
        {
            get
            {
                if (dtres1 < dtres0)
                {
                    return (365 - dtres0 + dtres1 + 1);
                }
                else
                {
                    return (dtres1 - dtres0 + 1);
                }
            }
        }

        /// <summary>
        /// Attempts to increment the current time step, possibly changing the day
        /// </summary>
        /// <returns>true if the time step could be changed, false if we are at the end of the sim file</returns>
        public bool NextTimeStep()
        {
            return SetTimeIndex(time_index + 1); // advance to the next time step
        }

        /// <summary>
        /// Attempts to decrement the current time step, possibly changing the day
        /// </summary>
        /// <returns>true if the time step could be changed, false if we are at the beginning of the sim file</returns>
        public bool PreviousTimeStep()
        {
            return SetTimeIndex(time_index - 1); // go back to the last time step
        }

        /// <summary>
        /// True only when the cursor sits at tmres1 on dtres1.
        /// </summary>
        public bool EndOfSim()
        {
            return currentTime == tmres1 && DateIndex == dtres1;
        }

        /// <summary>
        /// Returns the time at the beginning of the day in HH:mm:ss format
        /// </summary>
        /// <returns></returns>
        public string BeginningOfDayString()
        {
            // The first day begins at the sim start time, every other day at midnight.
            return DateIndex == dtres0 ? TimeUtilities.IntTimeToStringTime(tmres0) : "00:00:00";
        }

        /// <summary>
        /// Return the time at the end of the day in HH:mm:ss format
        /// </summary>
        /// <returns></returns>
        public string EndOfDayString()
        {
            return DateIndex == dtres1 ? TimeUtilities.IntTimeToStringTime(tmres1) : "24:00:00";
        }

        #endregion

        // open a sim file
        public bool SimOpen(string Filename, clsProject project)
        {
            // Returns true when the file is open and the header, counts and tables are usable; on
            // each failure it reports an error, clears the file name and returns false. The
            // project is stored first since readxreftable writes into it.
            prj = project;

            SimFileName = Filename;
            try
            {
                SimStream = new FileStream(Filename, FileMode.Open, FileAccess.Read);
                SimReader = new BinaryReader(SimStream);
            }
            catch
            {
                clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, "Unable to open the sim file.");
                return false;
            }

            // An empty file leaves the position at the length; this is reported as a missing sim
            // file.
            if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length)
            {
                clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.warning,
                    "There is no sim file present for this project. Make sure it is in the same directory as the project file");
                SimFileName = null;
                return false;
            }

            // Header: version, element counts, time step, start and end day and time, then the
            // three data flags and the flow node, mass node and link counts, all as 32-bit
            // integers.
            version = SimReader.ReadInt32();
            _nzone = SimReader.ReadInt32();
            _npath = SimReader.ReadInt32();
            _nctm = SimReader.ReadInt32();
            _njct = SimReader.ReadInt32();
            _ndct = SimReader.ReadInt32();

            tsres = SimReader.ReadInt32();
            dtres0 = (short)SimReader.ReadInt32();
            tmres0 = SimReader.ReadInt32();
            dtres1 = (short)SimReader.ReadInt32();
            tmres1 = SimReader.ReadInt32();

            _PathData = SimReader.ReadInt32();
            _ZoneFlowData = SimReader.ReadInt32();
            _ZoneMassData = SimReader.ReadInt32();

            _nafnd = SimReader.ReadInt32();
            _nccnd = SimReader.ReadInt32();
            _nafpt = SimReader.ReadInt32();

            // Counts must match the project because later reads walk the project lists by position
            // up to these counts.
            if (_nzone != project.ZoneList.Count || _npath != project.PathList.Count ||
                _nctm != project.ContamElements.nCtms ||
                _njct != project.JctList.Count || _ndct != project.DuctList.Count)
            {
                clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error,
                    "The number of elements in this sim file do not match the project file so this sim file cannot be used.");
                SimReader.Close();
                SimFileName = null;
                return false;
            }

            // read cross reference table
            if (readxreftable(SimReader))
            {
                // readxreftable returns true on failure, so this branch is the failure path.
                clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, "Could not read/process the sim file. Rerun the simulation.");
                SimReader.Close();
                SimFileName = null;
                return false;
            }

            // Steps in a whole day counting both midnights: tsres 3600 gives 1 + 24 = 25.
            _nstep_res = 1 + 86400 / tsres;
            // Results begin right after the cross-reference table; the +1 makes offsets 1-based,
            // and each Seek subtracts 1 again.
            _ofst_res = SimReader.BaseStream.Position + 1;

            // compute results file offsets and sizes
            _size_wsd = 8 + (_nctm + 4) * sizeof(float);

            // The weather record is two shorts and an int (8 bytes) plus four floats and one float
            // per contaminant; link and zone records are a 4-byte number plus three floats; a mass
            // record is a 4-byte number plus one float per contaminant. Absent blocks get size 0.
            if (_PathData == 1)
                _size_fsd = 2 * 8;
            else
                _size_fsd = 0;

            if (_ZoneFlowData == 1)
                _size_zsd = 2 * 8;
            else
                _size_zsd = 0;

            if (_ZoneMassData == 1)
                _size_csd = 4 + _nctm * sizeof(float);
            else
                _size_csd = 0;

            // The ambient has no zone or mass record, hence _nafnd - 1 and _nccnd - 1. Example
            // with 2 contaminants, 10 links, 6 flow nodes and 6 mass nodes, all data present: 32 +
            // 160 + 80 + 60 = 332 bytes.
            _size_res = _size_wsd + (_nafpt) * _size_fsd + (_nafnd - 1) * _size_zsd
                + (_nccnd - 1) * _size_csd;
            // Each day is allotted _nstep_res + 1 records of this size.
            _size_day = _size_res * (_nstep_res + 1);
            // Each block offset is one sub-record short of the block start, so record k (1-based)
            // of a block is at offset + k*size; for links, k = 1 gives _size_wsd, the first byte
            // after the weather record.
            _ofst_fsd = _size_wsd - _size_fsd;
            _ofst_zsd = _size_wsd + (_nafpt) * _size_fsd - _size_zsd;
            _ofst_csd = _size_wsd + (_nafpt) * _size_fsd + (_nafnd - 1) * _size_zsd - _size_csd;

            // date is set before set_day_ofst because that method reads it.
            date = dtres0; // set the starting day of the sim
            nstep = set_day_ofst();
            time_index = 0; // current time step is 0:00:00

            return true;
        } // clsSimReader::SimOpen()

        /// <summary>
        /// closes the sim file (sets stream to null and clears file name and reset control zone
        /// </summary>
        public void SimClose()
        {
            // Clears the zone flow and mass flags, so those availability properties report false
            // after closing.
            SimFileName = null;
            _ZoneFlowData = 0;
            _ZoneMassData = 0;

            if (SimReader != null)
                SimReader.Close();
            SimReader = null;
            SimStream = null;
        }
        public bool ZoneFlowDataAvailable
        {
            get { return _ZoneFlowData == 1; }
        }
        public bool ZoneMassDataAvailable
        {
            get { return _ZoneMassData == 1; }
        }
        public bool LinkDataAvailable
        {
            get { return _PathData == 1; }
        }


        /// <summary>
        /// Copies temperature, pressure and density of every zone and then every junction from
        /// consecutive zone records, starting with the first record after the ambient node. Records
        /// are assigned by order, not by their stored number. Throws when never opened; returns
        /// quietly if the file name was cleared or the stream ends early, leaving later elements
        /// with old values.
        /// </summary>
        public void ReadAllCurrentNodeConditions()
        {
            if (SimReader == null)
                throw new Exception("Sim File is not open.");

            if (SimFileName == null)
                return;

            // Offset of the first zone record of the current step.
            long offset = (_ofst_res + _ofst_day +
              _size_res * TimeIndex + _ofst_zsd + _size_zsd);

            SimReader.BaseStream.Seek(offset - 1, SeekOrigin.Begin);

            if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length)
                return;

            for (int i = 1; i <= _nzone; i++)
            {
                Zone zonen = prj.ZoneList[i];
                // Skips the stored node number.
                SimReader.ReadInt32();
                if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length) return;
                zonen.TemperatureResult = SimReader.ReadSingle();
                zonen.PressureResult = SimReader.ReadSingle();
                zonen.DensityResult = SimReader.ReadSingle();
            }
            for (int i = 1; i <= _njct; i++)
            {
                Junction jctn = prj.JctList[i];
                SimReader.ReadInt32();
                if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length) return;
                jctn.TemperatureResult = SimReader.ReadSingle();
                jctn.PressureResult = SimReader.ReadSingle();
                jctn.DensityResult = SimReader.ReadSingle();
            }

        }


        /// <summary>
        /// Reads every link record of the current step in myLinks order and writes pressure
        /// difference and flows to the path, duct or junction the table names. Throws when never
        /// opened or when a record's number is out of step; returns quietly on a cleared file name
        /// or end of stream.
        /// </summary>
        public void ReadAllCurrentLinkFlows()
        {
            if (SimReader == null)
                throw new Exception("Sim File is not open.");

            if (SimFileName == null)
                return;

            long offset = (_ofst_res + _ofst_day +
                _size_res * time_index + _ofst_fsd + _size_fsd);

            SimReader.BaseStream.Seek(offset - 1, SeekOrigin.Begin);

            if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length) return;

            int icontrol;

            for (int i = 0; i < myLinks.Count; i++)
            {

                LinkNode lnkn = myLinks[i];

                switch (lnkn.Type)
                {
                    case linkType.path:
                        nsIcons.Path pathn = prj.PathList[lnkn.Number];
                        icontrol = SimReader.ReadInt32();
                        // The stored number must equal the 1-based position in myLinks, otherwise
                        // this throws.
                        if (icontrol != i + 1)
                            throw new Exception("Wrong Path Number");
                        pathn.PressureDiffResult = SimReader.ReadSingle();
                        pathn.Flow0Result = SimReader.ReadSingle();
                        pathn.Flow1Result = SimReader.ReadSingle();
                        break;
                    case linkType.duct:
                        Duct ductn = prj.DuctList[lnkn.Number];
                        icontrol = SimReader.ReadInt32();
                        if (icontrol != i + 1)
                            throw new Exception("Wrong Duct Number");
                        ductn.PressureDiffResult = SimReader.ReadSingle();
                        ductn.Flow0Result = SimReader.ReadSingle();
                        ductn.Flow1Result = SimReader.ReadSingle();
                        break;
                    case linkType.term:
                    case linkType.leak:
                        // Terminals and leaks both write the same junction fields, so when a
                        // junction has both, the one later in myLinks wins; the third float is
                        // read only to move past it.
                        Junction jctn2 = prj.JctList[lnkn.Number];
                        icontrol = SimReader.ReadInt32();
                        if (icontrol != i + 1)
                            throw new Exception("Wrong Leak Number");
                        jctn2.PressureDiffResult = SimReader.ReadSingle();
                        jctn2.FlowResult = SimReader.ReadSingle();
                        SimReader.ReadSingle();
                        break;

                }

            }
        }

        /// <summary>
        /// Seeks to one node's record at the current step, using the position from GetNodeNumber,
        /// and returns the selected float; returns -999 when the file name was cleared or the
        /// selector matches no case.
        /// </summary>
        internal float read_current_node_flow(int icon_number, node_result zr, nodeType nt)
        {
            float temperature, density, pressure;
            int node_num = GetNodeNumber(icon_number, nt);
            if (SimReader == null)
                throw new Exception("Sim File is not open.");

            if (SimFileName == null)
                return -999f;

            long offset = (_ofst_res + _ofst_day + _size_res * TimeIndex + _ofst_zsd + _size_zsd * node_num);

            SimReader.BaseStream.Seek(offset - 1, SeekOrigin.Begin);

            SimReader.ReadInt32();
            temperature = SimReader.ReadSingle();
            pressure = SimReader.ReadSingle();
            density = SimReader.ReadSingle();


            switch (zr)
            {
                case node_result.temp:
                    return (float)temperature;
                case node_result.density:
                    return (float)density;
                case node_result.press:
                    return (float)pressure;
                default:
                    return -999f;
            }

        }

        /// <summary>
        /// Gives each zone and then each junction a fresh per-contaminant array filled from
        /// consecutive mass records, starting after the ambient node. On an early end of stream,
        /// later elements keep their old arrays and the one being read keeps a partly filled array.
        /// </summary>
        public void ReadAllCurrentNodeConcentrations()
        {

            if (SimReader == null)
                throw new Exception("Sim File is not open.");

            if (SimFileName == null)
                return;

            long offset = (_ofst_res + _ofst_day +
                _size_res * TimeIndex + _ofst_csd + _size_csd);

            SimReader.BaseStream.Seek(offset - 1, SeekOrigin.Begin);

            if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length)
                return;

            for (int i = 1; i <= _nzone; i++)
            {
                Zone zonen = prj.ZoneList[i];
                zonen.ConcentrationResults = new float[_nctm];
                SimReader.ReadInt32();
                if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length) return;
                for (int j = 0; j < _nctm; j++)
                {
                    zonen.ConcentrationResults[j] = SimReader.ReadSingle();
                    if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length)
                        if (j < _nctm) return;
                }
            }
            for (int i = 1; i <= _njct; i++)
            {
                Junction jctn = prj.JctList[i];
                jctn.ConcentrationResults = new float[_nctm];
                SimReader.ReadInt32();
                if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length) return;
                for (int j = 0; j < _nctm; j++)
                {
                    jctn.ConcentrationResults[j] = SimReader.ReadSingle();
                    if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length)
                        if (j < _nctm) return;
                }
            }
        }

        /// <summary>
        /// Seeks to the node's mass record via the mass table and returns the float at zero-based
        /// contam_number; with 3 contaminants and contam_number 1 it reads two floats and returns
        /// the second. A contam_number outside 0 to _nctm-1 gives -1999.
        /// </summary>
        private float read_current_node_mass(int icon_number, int contam_number, nodeType nt)
        {
            float mass;

            int node_num = GetNodeNumber(icon_number, nt, true);
            if (SimReader == null)
                throw new Exception("Sim File is not open.");

            if (SimFileName == null)
                return -999f;

            long offset = (_ofst_res + _ofst_day + _size_res * TimeIndex + _ofst_csd + _size_csd * node_num);

            SimReader.BaseStream.Seek(offset - 1, SeekOrigin.Begin);

            SimReader.ReadInt32();
            for (int n = 0; n < _nctm; n++)
            {
                mass = SimReader.ReadSingle();
                if (n == contam_number) return mass;
            }

            return -1999;

        }

        /// <summary>
        /// Seeks to the link's record at the current step using the 1-based position from
        /// GetLinkNumber and returns pressure difference, primary or alternate flow.
        /// </summary>
        internal float read_current_link_flow(int icon_number,
             path_result pr, linkType lt)
        {
            float delta_p, flow, flow0;
            int link_num = GetLinkNumber(icon_number, lt);

            long offset = (_ofst_res + _ofst_day +
               _size_res * TimeIndex + _ofst_fsd + _size_fsd * link_num);

            SimReader.BaseStream.Seek(offset - 1, SeekOrigin.Begin);

            SimReader.ReadInt32();
            delta_p = SimReader.ReadSingle();
            flow0 = SimReader.ReadSingle();
            flow = SimReader.ReadSingle();

            switch (pr)
            {
                case path_result.pressure_diff:
                    return delta_p;
                case path_result.Flow0:
                    return flow0;
                case path_result.Flow1:
                    return flow;
                default:
                    return -999f;
            }
        }

        /// <summary>
        /// reads all results data relevant to the ambient system and updates the ambient conditions
        /// </summary>
        /// <returns> true if no SIM file is open or no data could be read; false otherwise</returns>
        public bool ReadCurrentAmbientConditions()
        {
            // Note the return convention: true means nothing was read.
            if (SimReader == null) return true;

            // get the concentration data if there is any
            prj.ambt.ConcentrationResults = new float[_nctm];
            if (SimFileName == null) return true; // hmm, we're supposed to have a sim file here
            // Ambient values come from the weather record at the start of the step record.
            long ofst = _ofst_res + _ofst_day + _size_res * TimeIndex;

            SimReader.BaseStream.Seek(ofst - 1, SeekOrigin.Begin);
            if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length) return true;

            // Skips day of year and day type, then the 4-byte step time, read here as a float only
            // to advance.
            SimReader.ReadInt16();
            SimReader.ReadInt16();
            SimReader.ReadSingle();
            prj.ambt.TemperatureResult = SimReader.ReadSingle();
            prj.ambt.PressureResult = SimReader.ReadSingle();
            // Skips wind speed and direction; the floats that follow are the ambient
            // concentrations counted in _size_wsd.
            SimReader.ReadSingle();
            SimReader.ReadSingle();
            for (int i = 0; i < _nctm; i++) // each contaminant
            {
                prj.ambt.ConcentrationResults[i] = SimReader.ReadSingle();
            }
            return false; // ambient properties have been recalculated
        }

        #region ************time and day update***************
        /// <summary>
        /// function to reset time_index, date, and nstep exclusively if the time or date exceeds the bounds
        /// </summary>
        /// <returns>true if the new time index lies within the sim, false otherwise</returns>
        public bool SetTimeIndex(int NewTimeIndex)
        {
            // On days other than the last, valid indices are 0 to nstep - 1 because step nstep
            // rolls into step 0 of the next day; on the last day nstep itself is valid. Staying in
            // range fires the event only when the index changes.
            if (NewTimeIndex < nstep && NewTimeIndex >= 0 && date != dtres1 ||
                (NewTimeIndex <= nstep && NewTimeIndex >= 0 && date == dtres1))
            {
                if (NewTimeIndex != time_index)
                {
                    time_index = NewTimeIndex;
                    if (ar != null)
                        this.ar(this.date, this.time_index, this.BeginningOfDayString(), this.EndOfDayString(),
                                this.nstep, this.EndOfSim());
                }
            }
            else if (NewTimeIndex >= nstep && date != dtres1)
            {
                // Moving past the end of a day carries the overflow into the next day, and day 365
                // wraps to 1.
                date++; // wrap into next day
                if (date > 365)
                    date -= 365;
                // The old nstep is used for the carry before it is replaced: nstep 24 and index 25
                // give index 1 on the next day.
                time_index = NewTimeIndex - nstep;
                nstep = set_day_ofst();
                if (ar != null)
                    this.ar(this.date, this.time_index, this.BeginningOfDayString(), this.EndOfDayString(),
                                this.nstep, this.EndOfSim());
            }
            else if (NewTimeIndex < 0 && date != dtres0)
            {
                // Going below 0 lands on the previous day's last index nstep - 1, whatever the
                // size of the step back, after nstep is recomputed for that day.
                date--;
                if (date < 1)
                    date += 365;
                nstep = set_day_ofst(); // nstep is the last step
                time_index = nstep - 1;
                if (ar != null)
                    this.ar(this.date, this.time_index, this.BeginningOfDayString(), this.EndOfDayString(),
                                this.nstep, this.EndOfSim());
            }
            else return false; // no change
            return true;
        }

        /// <summary>
        /// Sets the time to the correct time index
        /// </summary>
        /// <param name="Time">A string of the format HH:mm:ss</param>
        public bool SetTime(string Time)
        {
            return SetTime(TimeUtilities.StringTimeToIntTime(Time));
        }

        /// <summary>
        /// Sets the time to the correct time index
        /// </summary>
        /// <param name="Time">An integer representing time in seconds</param>
        public bool SetTime(int time)
        {
            // Needs an exact match: with tsres 600 and a first day starting at 3600, time 4800
            // gives index 2; 4900 matches no step and returns false.
            for (int i = 0; i <= nstep; i++)
            {
                if (TimeStep * i + BeginningOfDay() == time)
                    return SetTimeIndex(i);
            }
            return false;
        }

        public bool SetDate(string NewDate)
        {
            short day;
            // Returns true, meaning nothing changed, when the string does not parse; SetDate
            // returns true on failure while SetTimeIndex returns true on success.
            string ErrMsg = DateUtilities.StringDateToIntDate(NewDate, out day);
            if (ErrMsg == "ok")
                return SetDate(day);
            return true;
        }

        public bool SetDateX(string NewDate)
        {
            return SetDate(DateUtilities.StringDateXToIntDateX(NewDate));
        }
        public bool SetDate(short NewDate)
        {
            // ValidDate accepts only days inside the sim, including ranges that cross the year
            // end.
            if (!ValidDate(NewDate))
                return true;
            if (NewDate != date) // don't change it unless something changes
            {
                date = NewDate;
                // The time index is kept when switching days, except that on the last day a time
                // past the end is pulled back: tmres1 43200 with tsres 3600 gives index 12.
                nstep = set_day_ofst(); // lastStep will be reset the next time update occurs
                if (date == dtres1 && currentTime > tmres1)
                    SetTimeIndex(tmres1 / tsres);
                if (ar != null)
                    this.ar(this.date, this.time_index, this.BeginningOfDayString(), this.EndOfDayString(),
                                this.nstep, this.EndOfSim());
            }
            return false;
        }

        public int NumberOfTimeSteps()
        {
            // This is the current day's last time index, not a count of steps.
            return nstep;
        }

        #endregion
        // read the data for a certain icon for an entire sim
        public itemData GetItemDataOverTime(DataNeeded data)
        {
            // Returns null when the requested range falls outside the sim; otherwise moves the
            // shared cursor through every step of each requested day, reading one value per step,
            // and restores the cursor afterwards. Each move raises DateTimeValueChange, so
            // listeners see the whole walk.
            short k_date;
            int k_time, lastDay;
            itemData id = new itemData();

            // For a sim inside one year, both ends must lie between dtres0 and dtres1.
            if (dtres0 < dtres1)
            {
                if (data.startDate < dtres0 || data.startDate > dtres1 || data.endDate < dtres0 ||
                data.endDate > dtres1)
                    return null;
            }
            else
            {	//eg. sim starts at 300, ends at 17
                // For a sim crossing the year end, days strictly between dtres1 and dtres0 are
                // outside: with 300 to 17, day 100 is rejected while days 5 and 320 are accepted.
                if ((data.startDate < dtres0 && data.startDate > dtres1) ||
                    (data.endDate < dtres0 && data.endDate > dtres1))
                    return null;
            }

            // check for sim entirely in the same day first
            if ((data.startDate == data.endDate) && (data.endTime <= data.startTime))
                return null;

            // check starting boundaries
            if (data.startDate == dtres0 && data.startTime < tmres0)
                return null;

            // check ending boundaries
            if (data.endDate == dtres1 && data.endTime > tmres1)
                return null;

            // save current day's index (to restore after for loop)
            int saveTime = TimeIndex;
            // Restored at the end in date-then-index order, since SetDate recomputes nstep, which
            // bounds SetTimeIndex.
            short saveDate = date;

            // find last day in sim
            if (data.endDate < data.startDate) // wrapped
                lastDay = data.endDate + 365;
            else
                lastDay = data.endDate;

            // this loop reads data from all days pertaining to the given time frame
            for (k_date = data.startDate; k_date <= lastDay; k_date++)
            {
                // Days past 365 are mapped back: with start 360 and end 3, lastDay is 368 and day
                // 366 is set as day 1.
                if (k_date <= 365)
                    SetDate(k_date);
                else
                    SetDate((short)(k_date - 365));
                // All steps of each day are read, not just those from startTime to endTime. A day's
                // last step rolls into the next day's step 0, so each later day starts at step 1.
                for (k_time = k_date == data.startDate ? 0 : 1; k_time <= nstep; k_time++)
                {
                    // On a day other than the last, index nstep moves the cursor to step 0 of the
                    // next day, so the date is read only after this call.
                    SetTimeIndex(k_time);
                    int tempInt = date;

                    // evaluate requested result based on datatype needed
                    switch (data.dtype)
                    {
                        // Concentration types read one contaminant from the mass record, density,
                        // pressure and temperature read the zone flow record, and the flow and
                        // pressure difference types read the link record.
                        case DataNeeded.dataType.zoneconcentration:
                            id.valueData.Add(read_current_node_mass(data.iconNumber,
                                data.ContamNumber, nodeType.zone));
                            break;
                        case DataNeeded.dataType.termconcentration:
                            id.valueData.Add(read_current_node_mass(data.iconNumber,
                                data.ContamNumber, nodeType.term));
                            break;
                        case DataNeeded.dataType.jctconcentration:
                            id.valueData.Add(read_current_node_mass(data.iconNumber,
                                data.ContamNumber, nodeType.jctn));
                            break;
                        case DataNeeded.dataType.zonedensity:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.density, nodeType.zone));
                            break;
                        case DataNeeded.dataType.jctdensity:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.density, nodeType.jctn));
                            break;
                        case DataNeeded.dataType.termdensity:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.density, nodeType.term));
                            break;
                        case DataNeeded.dataType.zonepressure:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.press, nodeType.zone));
                            break;
                        case DataNeeded.dataType.jctpressure:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.press, nodeType.jctn));
                            break;
                        case DataNeeded.dataType.termpressure:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.press, nodeType.term));
                            break;
                        case DataNeeded.dataType.zonetemperature:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.temp, nodeType.zone));
                            break;
                        case DataNeeded.dataType.jcttemperature:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.temp, nodeType.jctn));
                            break;
                        case DataNeeded.dataType.termtemperature:
                            id.valueData.Add(read_current_node_flow(data.iconNumber,
                                node_result.temp, nodeType.term));
                            break;
                        case DataNeeded.dataType.pathprimaryflow:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.Flow0, linkType.path));
                            break;
                        case DataNeeded.dataType.ductprimaryflow:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.Flow0, linkType.duct));
                            break;
                        case DataNeeded.dataType.termprimaryflow:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.Flow0, linkType.term));
                            break;
                        case DataNeeded.dataType.leakprimaryflow:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.Flow0, linkType.leak));
                            break;
                        case DataNeeded.dataType.ductaltflow:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.Flow1, linkType.duct));
                            break;
                        case DataNeeded.dataType.termaltflow:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.Flow1, linkType.term));
                            break;
                        case DataNeeded.dataType.pathaltflow:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.Flow1, linkType.path));
                            break;
                        case DataNeeded.dataType.leakaltflow:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.Flow1, linkType.leak));
                            break;
                        case DataNeeded.dataType.ductpressure_diff:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.pressure_diff, linkType.duct));
                            break;
                        case DataNeeded.dataType.termpressure_diff:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.pressure_diff, linkType.term));
                            break;
                        case DataNeeded.dataType.pathpressure_diff:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.pressure_diff, linkType.path));
                            break;
                        case DataNeeded.dataType.leakpressure_diff:
                            id.valueData.Add(read_current_link_flow(data.iconNumber,
                                path_result.pressure_diff, linkType.leak));
                            break;
                    } // end switch

                    // On a last day ending at 86400 with tsres 3600, index 24 gives 86400 and is
                    // stored as 00:00:00 of the following day.
                    int tempTime = currentTime;
                    if (currentTime == 86400) // midnight is reset to 00:00:00 but is stored in the chart as 24:00:00
                    {	// don't want graph to show 8:00:00 as day "2" -- this will show as "1"
                        tempTime = 0;
                        tempInt++;
                    }
                    // The simulated day of the year is counted from January 1 of a fixed year,
                    // which carries no meaning.
                    id.timeData.Add(new DateTime(2007, 1, 1,
                                 Convert.ToInt32(TimeUtilities.HourString(tempTime)),
                                 Convert.ToInt32(TimeUtilities.MinuteString(tempTime)),
                                 Convert.ToInt32(TimeUtilities.SecondString(tempTime))).AddDays(tempInt - 1));
                } // end for (int time)
            } // end for (short day)

            // reset user back to original spot
            SetDate(saveDate);
            SetTimeIndex(saveTime);

            return id;
        }

        public AllCurrentData GetAllCurrentData()
        {
            // Snapshot of the current step: weather, concentrations of every mass node, and link
            // and zone records when present; row 0 of Concentrations is the ambient node.
            AllCurrentData allData = new AllCurrentData();
            allData.Concentrations = new float[_nccnd, _nctm];

            allData.wdat = FileGetWDat();
            if (NumberOfContams > 0)
                ReadConcentrations(0, ref allData.Concentrations, false);
            if (LinkDataAvailable)
                allData.fdat = FileGetFDat(0);
            if (ZoneFlowDataAvailable)
                allData.zdat = FileGetZDat(0);
            if (ZoneMassDataAvailable)
            {
                // Rows 1 to _nccnd-1 come from the mass records, each found by its 1-based number.
                for (int i = 1; i < _nccnd; i++)
                    ReadConcentrations(i, ref allData.Concentrations, true);
            }
            return allData;
        }

        /// <summary>
        /// This function returns an array of all the days with which the SIM file is associated
        /// </summary>
        /// <returns>An array of days 1-365</returns>
        public short[] DaysInSim()
        {
            short[] days;
            int count = 0;
            short k_date = dtres0;

            // With dtres0 364 and dtres1 2, OverallDeltaDays is 4 and the result is 364, 365, 1,
            // 2.
            days = new short[OverallDeltaDays];
            for (int i = 0; i < OverallDeltaDays; i++)
            {
                days[count] = k_date;
                count++;
                k_date++;
                if (k_date > 365)
                    k_date = 1;
            }
            return days;
        }

        /// <summary>
        /// Returns a list of times (in seconds) throughout the current simulation
        /// day, based on the timestep of the project
        /// </summary>
        /// <returns>List of all specified times to be displayed in reports</returns>
        public List<int> TimesInCurrentDay()
        {
            List<int> day = new List<int>();

            int endOfLoop;
            // The last day includes step nstep; other days stop one earlier since that step is the
            // next day's step 0.
            if (date == dtres1)
                endOfLoop = nstep;
            else
                endOfLoop = nstep - 1;

            for (int i = 0; i <= endOfLoop; i++)
            {
                int curTime = i * tsres;
                // On the first day with start 7200 and tsres 3600, nstep is 22 and the times run
                // 7200, 10800, up to 82800.
                if (date == StartDate)
                    curTime += StartTime;
                day.Add(curTime);
            }

            return day;

        } // TimesInCurrentDay()

        #region ********************1D Zone********************

        /// <summary>
        /// Reads the header of the one-dimensional zone file, records each 1D zone's project number
        /// and cell count, and sets the 1D record sizes used by ReadRz1. Returns true on failure
        /// and false on success; a zone-count mismatch is reported but still returns false.
        /// </summary>
        public bool ReadRxr(string strRxrFileName, IconList<Zone> ZoneInfos)
        {
            try
            {

                FileStream rxrStream;
                BinaryReader rxrReader;
                try
                {
                    rxrStream = new FileStream(strRxrFileName, FileMode.Open, FileAccess.Read);
                    rxrReader = new BinaryReader(rxrStream);
                }
                catch
                {
                    clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, "Unable to open the rxr file.");
                    return true;
                }

                // The leading float is skipped; of the ints that follow, the step length, first
                // day and first-day start time are used by ReadRz1, the 1D flag and the
                // contaminant, zone, 1D zone and 1D cell counts here.
                rxrReader.ReadSingle();
                _time_list_1D = rxrReader.ReadInt32();
                _dayofy_1D = rxrReader.ReadInt32();
                _sim_time_1D = rxrReader.ReadInt32();
                Date_end_1D = rxrReader.ReadInt32();
                _time_end_1D = rxrReader.ReadInt32();
                _urzf_flag_1D = rxrReader.ReadInt32();
                _urzm_flag_1D = rxrReader.ReadInt32();
                _urz1_flag_1D = rxrReader.ReadInt32();
                _nctm_1D = rxrReader.ReadInt32();
                _nzone_1D = rxrReader.ReadInt32();
                _nZ1D_1D = rxrReader.ReadInt32();
                _nC1D_1D = rxrReader.ReadInt32();

                c1DZoneNumbers = new int[_nZ1D_1D];
                int i;
                // Per-zone geometry follows only when the 1D flag is 1; of each entry only zone
                // number and cell count are kept, and the six floats are read to move past them.
                if (_urz1_flag_1D == 1)
                {
                    for (i = 0; i <= _nZ1D_1D - 1; i++)
                    {
                        int ZoneNumber = rxrReader.ReadInt32();
                        c1DZoneNumbers[i] = ZoneNumber;
                        int NumberOfCells = rxrReader.ReadInt32();
                        float fWidth = rxrReader.ReadSingle();
                        float fLength = rxrReader.ReadSingle();
                        float fHeight = rxrReader.ReadSingle();
                        float hx1 = rxrReader.ReadSingle();
                        float hx2 = rxrReader.ReadSingle();
                        float hy = rxrReader.ReadSingle();
                        ZoneInfos[ZoneNumber].numberOfCells = NumberOfCells;
                    }
                }

                // Each step record is an 8-byte header plus one float per contaminant per 1D cell,
                // so 10 cells and 2 contaminants give 88 bytes; a day holds _nstep_res_1D records.
                _nstep_res_1D = 1 + 86400 / _time_list_1D;
                _size_res_1D = 8 + _nC1D_1D * _nctm_1D * sizeof(float);
                _size_day_1D = _size_res_1D * _nstep_res_1D;

                if (_nzone_1D != _nzone)
                {
                    clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error,
                        "The number of zones given in the 1D zone data does not match the number of zones in the project.");
                }

                rxrReader.Close();
            }
            catch
            {
                clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, "An exception was raised when reading the rxr file.");
                return true;
            }
            return false;
        }


        /// <summary>
        /// Loads, for the current date and time index, the concentration of contaminant
        /// intCtmNumber (1-based) in every cell of every 1D zone into that zone's cellData. ReadRxr
        /// must run first for zone numbers, cell counts and sizes. Returns true on failure.
        /// </summary>
        public bool ReadRz1(string strRZ1Filename, int intCtmNumber, IconList<Zone> ZoneInfos)
        {
            try
            {
                long ofst;
                FileStream rz1Stream;
                BinaryReader rz1Reader;
                long DayOffset;

                // Days since the 1D file's first day, wrapping across the year end in the same way
                // as set_day_ofst.
                if (DateIndex >= _dayofy_1D)
                    DayOffset = (DateIndex - _dayofy_1D) * _size_day_1D;
                else
                    DayOffset = (365 + DateIndex - _dayofy_1D) * _size_day_1D;

                // After the first day, the records the first day lacks before its start time are
                // subtracted: start 7200 with step 3600 removes two records.
                if (DateIndex != _dayofy_1D)
                    DayOffset = DayOffset - _size_res_1D * (_sim_time_1D / _time_list_1D);

                ofst = DayOffset + (time_index) * _size_res_1D;
                try
                {
                    rz1Stream = new FileStream(strRZ1Filename, FileMode.Open, FileAccess.Read);
                    rz1Reader = new BinaryReader(rz1Stream);
                }
                catch
                {
                    clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, "Unable to open the rz1 file.");
                    return true;
                }

                // Offsets in this file are 0-based, unlike the sim file's.
                if (ofst > 0) rz1Reader.BaseStream.Seek(ofst, SeekOrigin.Begin);

                // Skips the 8-byte step header counted in _size_res_1D.
                rz1Reader.ReadInt32();
                rz1Reader.ReadInt32();

                int i, j, k;
                for (i = 0; i <= _nZ1D_1D - 1; i++)
                {
                    ZoneInfos[this.c1DZoneNumbers[i]].cellData = new float[ZoneInfos[this.c1DZoneNumbers[i]].numberOfCells];
                    for (j = 0; j <= ZoneInfos[this.c1DZoneNumbers[i]].numberOfCells - 1; j++)
                    {
                        for (k = 0; k <= _nctm_1D - 1; k++)
                        {
                            // k is 0-based, so intCtmNumber 2 keeps the second float of each cell.
                            if (k == intCtmNumber - 1)
                                ZoneInfos[this.c1DZoneNumbers[i]].cellData[j] = rz1Reader.ReadSingle();
                            else
                                rz1Reader.ReadSingle();
                        }
                    }
                }
                rz1Reader.Close();
            }
            catch
            {
                clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, "An exception was raised when reading the rz1 file.");
                return true;
            }
            return false;
        }

        #endregion

        #region ***Helper functions****
        /// <summary>
        /// Reads the cross-reference table that follows the header and links file positions to
        /// project elements; each table is stored as all types followed by all numbers. Returns
        /// true on failure.
        /// </summary>
        private bool readxreftable(BinaryReader SimReader)
        {
            try
            {
                // Built in locals and assigned to the fields only after every table has been read,
                // so a failure leaves the fields as they were.
                List<LinkNode> myLinks = new List<LinkNode>();
                List<AFNode> myFlowNodes = new List<AFNode>();
                List<AFNode> myMassNodes = new List<AFNode>();
                int i;

                int nmax = _nafnd;
                if (_nccnd > nmax) nmax = _nccnd;
                if (_nafpt > nmax) nmax = _nafpt;
                // Sized for the largest count so the same buffers serve the node and mass tables.
                int[] tmp1 = new int[nmax];
                int[] tmp2 = new int[nmax];


                // read in flow node index and type
                for (i = 0; i < _nafnd; i++)
                {
                    tmp1[i] = SimReader.ReadInt32();
                }
                for (i = 0; i < _nafnd; i++)
                {
                    tmp2[i] = SimReader.ReadInt32();
                }
                for (i = 0; i < _nafnd; i++)
                {
                    myFlowNodes.Add(new AFNode((nodeType)tmp1[i], tmp2[i]));
                }

                // Junction positions are cleared first so that junctions not named in this file
                // keep 0.
                for (i = 1; i <= _njct; i++)
                {
                    prj.JctList[i].afn_nr = 0;
                    prj.JctList[i].aft_nr = 0;
                    prj.JctList[i].afl_nr = 0;
                }

                for (i = 0; i < _nafnd; i++)
                {
                    // Element number 0 marks the ambient node; type 0 is a zone and types 1 and 2
                    // are junctions; any other type is reported and skipped.
                    if (tmp2[i] == 0) prj.ambt.afn_nr = i;
                    else if (tmp1[i] == 0) prj.ZoneList[tmp2[i]].afn_nr = i;
                    else if (tmp1[i] == 1) prj.JctList[tmp2[i]].afn_nr = i;
                    else if (tmp1[i] == 2) prj.JctList[tmp2[i]].afn_nr = i;
                    else clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, "Invalid AF node type number");
                }

                // Read in contaminant mass conservation nodes
                if (_nccnd > 0)
                {
                    for (i = 0; i < _nccnd; i++)
                    {
                        tmp1[i] = SimReader.ReadInt32();
                    }
                    for (i = 0; i < _nccnd; i++)
                    {
                        tmp2[i] = SimReader.ReadInt32();
                    }
                    for (i = 0; i < _nccnd; i++)
                    {
                        myMassNodes.Add(new AFNode((nodeType)tmp1[i], tmp2[i]));
                    }
                }

                tmp1 = new int[_nafpt];
                tmp2 = new int[_nafpt];

                // read in flow path index and type
                for (i = 0; i < _nafpt; i++)
                {
                    tmp1[i] = SimReader.ReadInt32();
                }
                for (i = 0; i < _nafpt; i++)
                {
                    tmp2[i] = SimReader.ReadInt32();
                }
                for (i = 0; i < _nafpt; i++)
                {
                    myLinks.Add(new LinkNode((linkType)tmp1[i], tmp2[i]));
                }

                for (i = 0; i < _nafpt; i++)
                {
                    // Link type 0 is a path, 1 a duct, 2 a junction's terminal and 3 a junction's
                    // leak, each storing its table position; unknown types are reported and
                    // reading goes on.
                    if (tmp1[i] == 0)
                    {
                        if (prj.PathList[tmp2[i]] != null)
                            prj.PathList[tmp2[i]].afp_nr = i;
                    }
                    else if (tmp1[i] == 1)
                    {
                        if (prj.DuctList[tmp2[i]] != null)
                            prj.DuctList[tmp2[i]].afp_nr = i;
                    }
                    else if (tmp1[i] == 2)
                    {
                        if (prj.JctList[tmp2[i]] != null)
                            prj.JctList[tmp2[i]].aft_nr = i;
                    }
                    else if (tmp1[i] == 3)
                    {
                        if (prj.JctList[tmp2[i]] != null)
                            prj.JctList[tmp2[i]].afl_nr = i;
                    }
                    else clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, "Invalid AF path type number");
                }
                this.myLinks = myLinks;
                this.myFlowNodes = myFlowNodes;
                this.myMassNodes = myMassNodes;
            }
            catch
            {
                return true;
            }
            return false;
        }

        private int GetNodeNumber(int iconNumber, nodeType ntype, bool massNode = false)
        {

            // Returns a 1-based record position, matching the offset layout, or -1: the ambient node,
            // first in the tables, has no record, so node i has record i. Mass-node records are
            // looked up in the mass table; otherwise the flow-node table is preferred, and the mass
            // table is used only when zone flow data is absent.
            if (ZoneFlowDataAvailable && !massNode)
            {
                for (int i = 0; i < FlowNodes.Count; i++)
                {
                    AFNode node = FlowNodes[i];
                    if (node.Number == iconNumber && node.Type == ntype) return i;
                }
            }
            else if (ZoneMassDataAvailable)
            {
                for (int i = 0; i < MassNodes.Count; i++)
                {
                    AFNode node = MassNodes[i];
                    if (node.Number == iconNumber && node.Type == ntype) return i;
                }
            }
            // -1 when the node is not in the searched table, or when neither data kind applies.
            return -1;
        }

        /// <summary>
        /// Also returns 1-based or -1, and needs path data present.
        /// </summary>
        private int GetLinkNumber(int iconNumber, linkType type)
        {
            if (!LinkDataAvailable) return -1;
            for (int i = 0; i < Links.Count; i++)
            {
                LinkNode node = Links[i];
                // The link table has no ambient entry, so position i is record i + 1, matching the
                // _ofst_fsd layout.
                if (node.Number == iconNumber && node.Type == type) return i + 1;
            }
            return -1;
        }

        private int BeginningOfDay()
        {
            // Seconds at which the current day starts: tmres0 on the first day, 0 otherwise.
            return DateIndex == dtres0 ? tmres0 : 0;
        }

        private int EndOfDay()
        {
            // Seconds at which the current day ends: tmres1 on the last day, 86400 otherwise.
            return DateIndex == dtres1 ? tmres1 : 86400;
        }

        private bool ValidDate(int Day)
        {
            // With a sim from 300 to 17, day 10 gives 10-300+365 = 75, inside 83, so valid; day
            // 200 gives 265, so invalid.
            int DeltaDay = Day - dtres0;
            if (DeltaDay < 0)
                DeltaDay += 365;
            if (DeltaDay >= 0 && DeltaDay < OverallDeltaDays)
            {
                return true;
            }
            return false;
        }

        /// <summary>
        /// Recomputes _ofst_day for the current date and returns that day's last time index.
        /// </summary>
        protected int set_day_ofst()
        {
            // With neither link nor mass data it returns 0 and leaves _ofst_day unchanged.
            if (this._PathData == 0 && this._ZoneMassData == 0) return 0;
            if (DateIndex >= dtres0)
                _ofst_day = (DateIndex - dtres0) * _size_day;
            else
                _ofst_day = (365 + DateIndex - dtres0) * _size_day;
            // Days after the first are shifted back by the records the first day lacks: start 7200
            // and step 3600 on day 2 give one day's size minus two records.
            if (DateIndex != dtres0)
                _ofst_day = _ofst_day - _size_res * (tmres0 / tsres);

            int last_step;
            // With step 3600: a single day from 3600 to 43200 gives 11; a first day starting at
            // 7200 gives 22; a last day ending at 43200 gives 12; a full day gives 24.
            if (dtres1 == dtres0)
                last_step = (tmres1 - tmres0) / tsres;
            else if (DateIndex == dtres0)
                last_step = (86400 - tmres0) / tsres;
            else if (DateIndex == dtres1)
                last_step = tmres1 / tsres;
            else
                last_step = 86400 / tsres;
            return last_step;
        }
        #endregion

        #region ********File Buffering************

        // buffer result data for the current day
        private WRES_DAT FileGetWDat()
        {
            // Reads the weather record at the current step; returns null when the offset is at or
            // past the end of the stream.
            WRES_DAT wdat = new WRES_DAT();
            long ofst = _ofst_res + _ofst_day +
                        _size_res * TimeIndex;
            SimReader.BaseStream.Seek(ofst - 1, SeekOrigin.Begin);
            if (SimReader.BaseStream.Position >= SimReader.BaseStream.Length)
                return null;
            wdat.dayofy = SimReader.ReadInt16();
            wdat.daytyp = SimReader.ReadInt16();
            wdat.sim_time = SimReader.ReadInt32();
            wdat.Tambt = SimReader.ReadSingle();
            wdat.barpres = SimReader.ReadSingle();
            wdat.windspd = SimReader.ReadSingle();
            wdat.winddir = SimReader.ReadSingle();
            return wdat;
        }


        //   This function buffers flow path data in sim file for current day
        private List<FRES_DAT> FileGetFDat(int startIndex)
        {
            // Reads link records from record startIndex+1 through the last link, one FRES_DAT
            // each.
            List<FRES_DAT> fdat = new List<FRES_DAT>();
            long ofst = _ofst_res + _ofst_day +
                        _size_res * TimeIndex + _ofst_fsd + _size_fsd * (startIndex + 1);

            SimReader.BaseStream.Seek(ofst - 1, SeekOrigin.Begin);
            for (int i = startIndex; i < _nafpt; i++)
            {
                FRES_DAT frecord = new FRES_DAT();
                if (version >= 24) // older sim files had the control (icon) number as Int16 (short)
                    frecord.nr = SimReader.ReadInt32();
                else
                    frecord.nr = SimReader.ReadInt16();
                frecord.dP = SimReader.ReadSingle();
                frecord.Flow0 = SimReader.ReadSingle();
                frecord.Flow1 = SimReader.ReadSingle();
                fdat.Add(frecord);
            }
            return fdat;
        }

        // buffers zone flow data in sim file for current day
        private List<ZRES_DAT> FileGetZDat(int startIndex)
        {
            // Reads zone records from record startIndex+1; the loop bound stops one short of
            // _nafnd.
            List<ZRES_DAT> zdat = new List<ZRES_DAT>();
            long ofst = _ofst_res + _ofst_day +
                        _size_res * TimeIndex + _ofst_zsd + _size_zsd * (startIndex + 1);

            SimReader.BaseStream.Seek(ofst - 1, SeekOrigin.Begin);
            // The ambient node has no record.
            for (int i = startIndex; i < _nafnd - 1; i++)
            {
                ZRES_DAT zrecord = new ZRES_DAT();
                if (version >= 24)
                    zrecord.nr = SimReader.ReadInt32();
                else
                    zrecord.nr = SimReader.ReadInt16();
                zrecord.T = SimReader.ReadSingle();
                zrecord.P = SimReader.ReadSingle();
                zrecord.dens = SimReader.ReadSingle();
                zdat.Add(zrecord);
            }
            return zdat;
        }


        // reads the concentrations of one node for the current time step
        private void ReadConcentrations(int FirstIndex,
                            ref float[,] Concentrations, bool ReadNodeNumber)
        {
            // With ReadNodeNumber the stream moves to mass record FirstIndex (1-based) and its
            // node number is skipped; without it, reading continues from wherever the stream is,
            // as for the ambient row.
            if (ReadNodeNumber)
            {
                long ofst = _ofst_res + _ofst_day +
                        _size_res * TimeIndex + _ofst_csd + _size_csd * FirstIndex;

                SimReader.BaseStream.Seek(ofst - 1, SeekOrigin.Begin);
                if (this.version >= 24)
                    SimReader.ReadInt32();
                else
                    SimReader.ReadInt16();
            }

            // Reads as many floats as the array has columns, which is _nctm for GetAllCurrentData.
            for (int i = 0; i < Concentrations.GetLength(1); i++)
            {
                Concentrations[FirstIndex, i] = SimReader.ReadSingle();
            }
        }
        #endregion
    }
}
