/*
 * Contract for reading simulation results for a project. SimOpen takes a file name and a
 * clsProject, and SimClose pairs with it. The current position can be moved by date, time, time
 * index or single steps, each reporting success as a bool. The Read and Get methods then return
 * the concentrations, ambient conditions, node conditions and link flows at that position. Rz1 and
 * Rxr files are read separately into a zone list.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using ContamBase.nsIcons;

namespace ContamBase
{
    /// <summary>
    /// Carries a date, a time index, the start and end of the day as text, the number of time steps
    /// and a flag for the end of the simulation.
    /// </summary>
    public delegate void DateTimeChangeEventHandler(Int16 Date, int Time_index, string BeginningOfDay, string EndOfDay, int NumberOfTimeSteps, bool EndOfSim);

    public interface ISimReader
    {
        ISimReader CreateNew();

        event DateTimeChangeEventHandler DateTimeValueChange;

        bool SimOpen(string Filename, clsProject project);
        void SimClose();
        bool SetTimeIndex(int NewTimeIndex);
        bool SetDate(string NewDate);
        bool SetDateX(string NewDate);
        bool SetDate(Int16 NewDate);
        bool SetTime(string Time);
        bool SetTime(int time);
        Int16[] DaysInSim();
        bool ReadRz1(string strRZ1Filename, int intCtmNumber, IconList<Zone> ZoneInfos);
        bool ReadRxr(string strRxrFileName, IconList<Zone> ZoneInfos);
        bool NextTimeStep();
        bool PreviousTimeStep();
        void ReadAllCurrentNodeConcentrations();
        bool ReadCurrentAmbientConditions();
        void ReadAllCurrentNodeConditions();
        void ReadAllCurrentLinkFlows();
        List<int> TimesInCurrentDay();
        AllCurrentData GetAllCurrentData();

        int TimeIndex { get; }
        string currentTimeString { get; }
        bool ZoneFlowDataAvailable { get; }
        bool ZoneMassDataAvailable { get; }
        bool LinkDataAvailable { get; }
        Int16 DateIndex { get; }
        Int16 StartDate { get; }
        int StartTime { get; }
        Int16 EndDate { get; }
        int EndTime { get; }
        ReadOnlyCollection<LinkNode> Links { get; }
        ReadOnlyCollection<AFNode> FlowNodes { get; }
        ReadOnlyCollection<AFNode> MassNodes { get; }
        int TimeStep { get; }
        int njct { get; }
        int ndct { get; }
        int npath { get; }
        int nzone { get; }
    }
}
