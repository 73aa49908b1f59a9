/*
 * Converts sections of a revision 2.4 project file into the 3.0 layout. run_data30 reads a fixed
 * sequence of values from the shared reader `read`, starting at that reader's current position,
 * and writes them to `write`. It groups them into lines with '!'-prefixed header lines, changes or
 * adds a few values along the way and checks for a closing -999 sentinel. zone_readahead opens the
 * file again with its own reader, skips 15 sections and stores the zone count and each zone's
 * one-dimensional flag in `_nzone` and `zone1D`. Both methods report failure by returning true and
 * success by returning false.
 */
using ContamBase.nsExtensionMethods;

namespace ContamBase
{
    internal partial class clsProjectUpgrader
    {
        private partial class C24to30
        {
            /// <summary>
            /// The 2.4 file being read.
            /// </summary>
            private clsBribemexReader read;
            /// <summary>
            /// The 3.0 file being written.
            /// </summary>
            private System.IO.StreamWriter write;
            /// <summary>
            /// The revision letter of the 2.4 file, e.g. 'a' for "2.4a".
            /// </summary>
            private char revision;
            /// <summary>
            /// The number of zones that zone_readahead found.
            /// </summary>
            private int _nzone;
            /// <summary>
            /// Each zone's one-dimensional flag, indexed from 0, as zone_readahead read it.
            /// </summary>
            private short[] zone1D;

            /// <summary>
            /// Copies one section from the 2.4 reader to the 3.0 writer, record by record, and
            /// returns true on any failure. Every 2.4 record is read completely before its 3.0
            /// lines are written, so the order of the reads must match the 2.4 layout exactly. Each
            /// firstwordnextline read starts a new input record, and the plain reads that follow
            /// take the next values from it.
            /// </summary>
            private bool run_data30()
            {
                // Each local holds a value only between its read and its write; none of them
                // outlives the method.
                string line;
                string lastLine;
                int rows;
                int cols;
                int unitsDist;
                int unitsFlow;
                float temperature;
                int unitsTemp;
                float valueN;
                float wallHeight;
                int unitsHeight;
                float areaAo;
                float exponentA;
                float ambientTemp;
                float baroPressure;
                float windSpeed;
                float windDirection;
                float relHumidity;
                int dayType;
                int weatherUnits1;
                int weatherUnits2;
                int weatherUnits3;
                int weatherUnits4;
                float xRef;
                float yRef;
                float zRef;
                float angle;
                short refUnits;
                float epsP;
                float epsS;
                string tShift;
                string dStart;
                string dEnd;
                int windPressureMode;
                int mfMode;
                float latitude;
                float longitude;
                float timeZone;
                float altitude;
                float groundTemp;
                int locUnits1;
                int locUnits2;
                int afSim;
                int afCalc;
                int afMaxIter;
                float afRelConv;
                float afAbsConv;
                float afRelax;
                int afUnits;
                int aflSlae;
                int aflRs;
                int aflMaxIter;
                float aflConv;
                int aflInit;
                int tempAdjust;
                int mfSim;
                int cycMaxIter;
                float cycRelConv;
                float cycAbsConv;
                float cycRelax;
                int cycUnits;
                int ntSlae;
                int ntRs;
                int ntMaxIter;
                float ntRelConv;
                float ntAbsConv;
                float ntRelax;
                float ntGamma;
                int ntUnits;
                int trSlae;
                int trRs;
                int trMaxIter;
                float trRelConv;
                float trAbsConv;
                float trRelax;
                float trGamma;
                int trUnits;
                int stsSim;
                int sim1dz;
                int sim1dd;
                float cellDx;
                int simVjt;
                int udx;
                int tsDens;
                float tsRelax;
                int tsMaxIter;
                string dateStart;
                string timeStart;
                string date0;
                string time0;
                string date1;
                string time1;
                string timeStep;
                string timeList;
                string timeScreen;
                int restartFlag;
                string restartDate;
                string restartTime;
                int listFlag;
                int doDialog;
                short[] saveFlags;
                int valZ;
                int valD;
                int valC;
                float[] rvals;
                short rvalCount;
                int rvalIndex;
                try
                {
                    // First record: grid size, units, temperature and wall data, written back in
                    // the same order under a header line.
                    rows = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    cols = read.ReadShort();
                    unitsDist = read.ReadShort();
                    unitsFlow = read.ReadShort();
                    temperature = read.ReadSingle();
                    unitsTemp = read.ReadShort();
                    valueN = read.ReadSingle();
                    wallHeight = read.ReadSingle();
                    unitsHeight = read.ReadShort();
                    areaAo = read.ReadSingle();
                    exponentA = read.ReadSingle();
                    write.WriteLine("! rows cols ud uf    T   uT     N     wH  u  Ao    a");
                    write.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8} {9} {10}", rows, cols, unitsDist, unitsFlow, temperature.ToIG6String(), unitsTemp, valueN.ToIG6String(), wallHeight.ToIG6String(), unitsHeight, areaAo.ToIG6String(), exponentA.ToIG6String());
                    // Two weather records follow with the same eleven-field layout; the second
                    // reuses the same locals and header, and each output line is labelled with a
                    // trailing '!' remark.
                    ambientTemp = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
                    baroPressure = read.ReadSingle();
                    windSpeed = read.ReadSingle();
                    windDirection = read.ReadSingle();
                    relHumidity = read.ReadSingle();
                    dayType = read.ReadShort();
                    weatherUnits1 = read.ReadShort();
                    weatherUnits2 = read.ReadShort();
                    weatherUnits3 = read.ReadShort();
                    weatherUnits4 = read.ReadShort();
                    write.WriteLine("! Ta       Pb      Ws    Wd    rh  day u..");
                    write.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8} {9} ! steady simulation", ambientTemp.ToIG6String(), baroPressure.ToIG6String(), windSpeed.ToIG6String(), windDirection.ToIG6String(), relHumidity.ToIG6String(), dayType, weatherUnits1, weatherUnits2, weatherUnits3, weatherUnits4);
                    ambientTemp = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
                    baroPressure = read.ReadSingle();
                    windSpeed = read.ReadSingle();
                    windDirection = read.ReadSingle();
                    relHumidity = read.ReadSingle();
                    dayType = read.ReadShort();
                    weatherUnits1 = read.ReadShort();
                    weatherUnits2 = read.ReadShort();
                    weatherUnits3 = read.ReadShort();
                    weatherUnits4 = read.ReadShort();
                    write.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8} {9} ! wind pressure test", ambientTemp.ToIG6String(), baroPressure.ToIG6String(), windSpeed.ToIG6String(), windDirection.ToIG6String(), relHumidity.ToIG6String(), dayType, weatherUnits1, weatherUnits2, weatherUnits3, weatherUnits4);
                    // The next seven input lines are copied through verbatim, with no parsing or
                    // checking.
                    line = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                    write.WriteLine(line);
                    line = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                    write.WriteLine(line);
                    line = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                    write.WriteLine(line);
                    line = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                    write.WriteLine(line);
                    line = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                    write.WriteLine(line);
                    line = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                    write.WriteLine(line);
                    lastLine = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                    write.WriteLine(lastLine);
                    // The reference-point record and the record that follows are both read before
                    // either output line is written. tShift, dStart and dEnd are read as raw
                    // strings and written unchanged.
                    xRef = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
                    yRef = read.ReadSingle();
                    zRef = read.ReadSingle();
                    angle = read.ReadSingle();
                    refUnits = read.ReadShort();
                    epsP = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
                    epsS = read.ReadSingle();
                    tShift = read.ReadString();
                    dStart = read.ReadString();
                    dEnd = read.ReadString();
                    windPressureMode = read.ReadShort();
                    mfMode = read.ReadShort();
                    write.WriteLine("!  Xref    Yref    Zref   angle u");
                    write.WriteLine(" {0} {1} {2} {3} {4}", xRef.ToIG6String(), yRef.ToIG6String(), zRef.ToIG6String(), angle.ToIG6String(), refUnits);
                    write.WriteLine("! epsP epsS  tShift  dStart dEnd wp mf");
                    write.WriteLine("  {0} {1} {2} {3} {4} {5} {6}", epsP.ToIG6String(), epsS.ToIG6String(), tShift, dStart, dEnd, windPressureMode, mfMode);
                    latitude = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
                    longitude = read.ReadSingle();
                    timeZone = read.ReadSingle();
                    altitude = read.ReadSingle();
                    groundTemp = read.ReadSingle();
                    locUnits1 = read.ReadShort();
                    locUnits2 = read.ReadShort();
                    write.WriteLine("! latd  longtd   tznr  altd  Tgrnd u..");
                    write.WriteLine("{0} {1} {2} {3} {4} {5} {6}", latitude.ToIG6String(), longitude.ToIG6String(), timeZone.ToIG6String(), altitude.ToIG6String(), groundTemp.ToIG6String(), locUnits1, locUnits2);
                    // Two input records feed two output lines. The first output line also gains
                    // two fields that are not read from the input.
                    afSim = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    afCalc = read.ReadShort();
                    afMaxIter = read.ReadShort();
                    afRelConv = read.ReadSingle();
                    afAbsConv = read.ReadSingle();
                    afRelax = read.ReadSingle();
                    afUnits = read.ReadShort();
                    aflSlae = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    aflRs = read.ReadShort();
                    aflMaxIter = read.ReadShort();
                    aflConv = read.ReadSingle();
                    aflInit = read.ReadShort();
                    tempAdjust = read.ReadShort();
                    write.WriteLine("!sim_af afcalc afmaxi afrcnvg afacnvg afrelax uac Pbldg uPb");
                    // The Pbldg and uPb columns named in the header have no 2.4 source, so the
                    // constants 50 and 0 are written for them.
                    write.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8}", afSim, afCalc, afMaxIter, afRelConv.ToIG6String(), afAbsConv.ToIG6String(), afRelax.ToIG6String(), afUnits, (50f).ToIG6String(), 0);
                    write.WriteLine("!   slae rs aflmaxi aflcnvg aflinit Tadj");
                    write.WriteLine("{0} {1} {2} {3} {4} {5}", aflSlae, aflRs, aflMaxIter, aflConv.ToIG6String(), aflInit, tempAdjust);
                    // Cyclic solver record. The output line leaves the slae and rs columns blank,
                    // so the 3.0 row carries sim_mf followed by maxi through ucc, with no gamma
                    // value.
                    mfSim = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    cycMaxIter = read.ReadShort();
                    cycRelConv = read.ReadSingle();
                    cycAbsConv = read.ReadSingle();
                    cycRelax = read.ReadSingle();
                    cycUnits = read.ReadShort();
                    write.WriteLine("!sim_mf slae rs maxi   relcnvg   abscnvg relax gamma ucc");
                    write.WriteLine("{0}         {1} {2} {3} {4}       {5} ! (cyclic)", mfSim, cycMaxIter, cycRelConv.ToIG6String(), cycAbsConv.ToIG6String(), cycRelax.ToIG6String(), cycUnits);
                    // The non-trace and trace solver records each have eight fields. Their output
                    // lines are indented to start under the slae column, because these rows carry
                    // no sim_mf value.
                    ntSlae = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    ntRs = read.ReadShort();
                    ntMaxIter = read.ReadShort();
                    ntRelConv = read.ReadSingle();
                    ntAbsConv = read.ReadSingle();
                    ntRelax = read.ReadSingle();
                    ntGamma = read.ReadSingle();
                    ntUnits = read.ReadShort();
                    write.WriteLine("      {0} {1} {2} {3} {4} {5} {6} {7} ! (non-trace)", ntSlae, ntRs, ntMaxIter, ntRelConv.ToIG6String(), ntAbsConv.ToIG6String(), ntRelax.ToIG6String(), ntGamma.ToIG6String(), ntUnits);
                    trSlae = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    trRs = read.ReadShort();
                    trMaxIter = read.ReadShort();
                    trRelConv = read.ReadSingle();
                    trAbsConv = read.ReadSingle();
                    trRelax = read.ReadSingle();
                    trGamma = read.ReadSingle();
                    trUnits = read.ReadShort();
                    write.WriteLine("      {0} {1} {2} {3} {4} {5} {6} {7} ! (trace)", trSlae, trRs, trMaxIter, trRelConv.ToIG6String(), trAbsConv.ToIG6String(), trRelax.ToIG6String(), trGamma.ToIG6String(), trUnits);
                    // Simulation-option record (sim_sts, sim_1dz, sim_1dd, celldx, sim_vjt, udx),
                    // copied field for field.
                    stsSim = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    sim1dz = read.ReadShort();
                    sim1dd = read.ReadShort();
                    cellDx = read.ReadSingle();
                    simVjt = read.ReadShort();
                    udx = read.ReadShort();
                    write.WriteLine("!sim_sts sim_1dz sim_1dd celldx sim_vjt udx");
                    write.WriteLine("{0} {1} {2} {3} {4} {5}", stsSim, sim1dz, sim1dd, cellDx.ToIG6String(), simVjt, udx);
                    tsDens = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    tsRelax = read.ReadSingle();
                    tsMaxIter = read.ReadShort();
                    // The iteration count is raised to a floor of 2. For example, 0 or 1 becomes
                    // 2, while 5 is written unchanged.
                    if (tsMaxIter < 2)
                    {
                        tsMaxIter = 2;
                    }
                    write.WriteLine("!tsdens relax tsmaxi");
                    write.WriteLine("{0} {1} {2}", tsDens, tsRelax.ToIG6String(), tsMaxIter);
                    // The nine date, time and interval fields are read as strings and are not
                    // parsed or validated.
                    dateStart = read.ReadString(clsBribemexReader.ReadTypes.firstwordnextline);
                    timeStart = read.ReadString();
                    date0 = read.ReadString();
                    time0 = read.ReadString();
                    date1 = read.ReadString();
                    time1 = read.ReadString();
                    timeStep = read.ReadString();
                    timeList = read.ReadString();
                    timeScreen = read.ReadString();
                    write.WriteLine("!date_st time_st  date_0 time_0   date_1 time_1    t_step   t_list   t_scrn");
                    // The fields are written in pieces with fixed spacing, and the last call ends
                    // the single output line.
                    write.Write("{0} {1} ", dateStart, timeStart);
                    write.Write("{0} {1} ", date0, time0);
                    write.Write("{0} {1}", date1, time1);
                    write.Write("  {0}", timeStep);
                    write.Write(" {0}", timeList);
                    write.WriteLine(" {0}", timeScreen);
                    // Restart record: a flag plus a date and time string, passed through as read.
                    restartFlag = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    restartDate = read.ReadString();
                    restartTime = read.ReadString();
                    write.WriteLine("!restart  date  time");
                    write.WriteLine("{0}  {1} {2}", restartFlag, restartDate, restartTime);
                    // listFlag, doDialog and exactly 32 save flags come from one input record. The
                    // flag count is fixed, so a record with a different number of flags puts later
                    // reads out of step.
                    listFlag = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    doDialog = read.ReadShort();
                    saveFlags = new short[32];
                    for (int i = 0; i < 32; i++)
                    {
                        saveFlags[i] = read.ReadShort();
                    }
                    // The comparison is on characters. For revision 'a' with tsDens 1, flags 21 to
                    // 24 are forced to 1; for revision 'b', or when tsDens is 0, they are left as
                    // read.
                    if (revision < 'b' && tsDens != 0)
                    {
                        saveFlags[21] = 1;
                        saveFlags[22] = 1;
                        saveFlags[23] = 1;
                        saveFlags[24] = 1;
                    }
                    // The 32 flags are split over three output lines. Indices 0 to 2 share a line
                    // with listFlag and doDialog, indices 3 to 10 (eight values) form the second
                    // line and indices 11 to 31 (twenty-one values) form the third.
                    write.WriteLine("!list doDlg pfsave zfsave zcsave");
                    write.WriteLine("{0} {1} {2} {3} {4}", listFlag, doDialog, saveFlags[0], saveFlags[1], saveFlags[2]);
                    write.WriteLine("!vol ach -bw cbw exp -bw age -bw");
                    for (int j = 3; j < 11; j++)
                    {
                        write.Write("{0} ", saveFlags[j]);
                    }
                    write.WriteLine();
                    write.WriteLine("!...");
                    for (int k = 11; k < 32; k++)
                    {
                        write.Write(" {0}", saveFlags[k]);
                    }
                    write.WriteLine();
                    // All three values are set before the branch below. valD and valC are then
                    // overwritten in both branches, and valZ is set in both.
                    valZ = 0;
                    valD = 0;
                    valC = 0;
                    // The first word decides the layout. If it is greater than 1, it is a count:
                    // that many floats follow, and valZ starts the next record. For example, 3
                    // reads three floats. Otherwise the word is itself valZ, and two fixed default
                    // values stand in for the list. For example, 0 gives valZ 0, and a negative
                    // value takes the same path.
                    rvalCount = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    if (rvalCount > 1)
                    {
                        rvals = new float[rvalCount];
                        for (int l = 0; l < rvalCount; l++)
                        {
                            rvals[l] = read.ReadSingle();
                        }
                        valZ = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
                    }
                    else
                    {
                        valZ = rvalCount;
                        rvalCount = 2;
                        // The replacement list always has exactly two entries, matching rvalCount
                        // set just above.
                        rvals = new float[2]
                        {
                            1.2041f,
                            9.8055f
                        };
                    }
                    // In both branches, valD and valC are the two values that follow valZ in the
                    // same record.
                    valD = read.ReadShort();
                    valC = read.ReadShort();
                    // The count is written first, then all values on one line, whether the count
                    // was read or supplied by default.
                    write.WriteLine("{0} ! rvals:", rvalCount);
                    for (rvalIndex = 0; rvalIndex < rvalCount; rvalIndex++)
                    {
                        write.Write("{0} ", rvals[rvalIndex].ToIG6String());
                    }
                    write.WriteLine();
                    write.WriteLine("!valZ valD valC");
                    write.WriteLine("{0} {1} {2}", valZ, valD, valC);
                    // This whole line is new in 3.0. Every field is a constant (0, 0.01, 0, 0,
                    // 1000, 1) rather than anything read from the 2.4 file.
                    write.WriteLine("!ctype convcpl var zref imax dtcmo");
                    write.WriteLine("{0} {1} {2} {3} {4} {5}", 0, 0.01.ToIG6String(), 0, 0, 1000, 1);
                    // The section must end with a record whose first word is -999. Any other value
                    // means the reads above went out of step with the file, so an error is raised
                    // and logged and true is returned. Output already written is not undone.
                    if (read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline) != -999)
                    {
                        clsProject.MessagePasser.RaiseAndLogError(DiagMsgTypes.Error, "PRJ read error; see LOG file");
                        return true;
                    }
                    // The sentinel is copied so the 3.0 section ends the same way.
                    write.WriteLine(-999);
                }
                catch
                {
                    // Any exception thrown while reading or writing is swallowed and reported only
                    // through the true return value, with no message raised.
                    return true;
                }
                // Reached only after every record was read and the sentinel matched.
                return false;
            }

            /// <summary>
            /// Reads the file named by filename independently of `read`, so the main reader's
            /// position is not moved. It fills `_nzone` and `zone1D` and returns true only when the
            /// closing sentinel is missing. Read exceptions are not caught inside this method.
            /// </summary>
            private bool zone_readahead(string filename)
            {
                int zoneIndex = 0;
                // The stream is disposed when the block exits, including on the early returns
                // below.
                using (System.IO.StreamReader inputStream = FileIO.GetInputStream(filename))
                {
                    clsBribemexReader reader = new clsBribemexReader(inputStream, true);
                    // Fifteen sections are skipped in order; the zone count is the first word of
                    // the record after them. Changing the number of calls shifts which value is
                    // read as the count.
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    skip_data(reader);
                    _nzone = reader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline);
                    // With no zones the method returns success at once. zone1D is not reassigned
                    // and the sentinel is not checked.
                    if (_nzone == 0)
                    {
                        return false;
                    }
                    // The array is indexed from 0 while the loop counts zones from 1, so zone n is
                    // stored at zoneIndex - 1. For example, the third zone goes to zone1D[2].
                    zone1D = new short[_nzone];
                    for (zoneIndex = 1; zoneIndex <= _nzone; zoneIndex++)
                    {
                        // Each zone's first sixteen values are read only to advance the reader and
                        // are then discarded.
                        reader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline);
                        reader.ReadShort();
                        reader.ReadInteger();
                        reader.ReadInteger();
                        reader.ReadInteger();
                        reader.ReadInteger();
                        reader.ReadSingle();
                        reader.ReadSingle();
                        reader.ReadSingle();
                        reader.ReadSingle();
                        reader.ReadString();
                        reader.ReadShort();
                        reader.ReadShort();
                        reader.ReadShort();
                        reader.ReadShort();
                        reader.ReadShort();
                        // The seventeenth value is the flag, the only value kept for each zone.
                        zone1D[zoneIndex - 1] = reader.ReadShort();
                        // A non-zero flag means ten more values follow (one string, eight floats
                        // and two shorts). They are read and discarded before the next zone's
                        // record is read.
                        if (zone1D[zoneIndex - 1] != 0)
                        {
                            reader.ReadString();
                            reader.ReadSingle();
                            reader.ReadSingle();
                            reader.ReadSingle();
                            reader.ReadSingle();
                            reader.ReadSingle();
                            reader.ReadSingle();
                            reader.ReadSingle();
                            reader.ReadSingle();
                            reader.ReadShort();
                            reader.ReadShort();
                        }
                    }
                    // After the last zone, the next record must begin with -999. Otherwise an
                    // error is raised and logged and true is returned, leaving `_nzone` and
                    // `zone1D` already filled.
                    if (reader.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline) != -999)
                    {
                        clsProject.MessagePasser.RaiseAndLogError(DiagMsgTypes.Error, "PRJ read error; see LOG file");
                        return true;
                    }
                }
                // Success: `_nzone` holds the count and `zone1D` holds one flag per zone.
                return false;
            }
        }
    }
}
