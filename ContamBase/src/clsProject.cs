using System.Collections.Generic;
using ContamBase.nsControls;
using ContamBase.nsElements;
using ContamBase.nsIcons;

namespace ContamBase
{
    /// <summary>
    /// A CONTAM project: its building network and the elements it uses. The readers report their
    /// errors through MessagePasser.
    /// </summary>
    public class clsProject
    {
        public static ContamMessagePasser MessagePasser = new ContamMessagePasser();

        /// <summary>
        /// Which drawing the sketchpad reads: a level (Node), the subnode drawing of a super node,
        /// or that of a super element.
        /// </summary>
        public enum enumSEdef { Node, SuperNode, SuperElement }

        public IconList<Zone> ZoneList = new IconList<Zone>();
        public IconList<Path> PathList = new IconList<Path>();
        public IconList<Junction> JctList = new IconList<Junction>();
        public IconList<Duct> DuctList = new IconList<Duct>();
        public IconList<Filter> FilterList = new IconList<Filter>();
        public IconList<SourceSink> CssList = new IconList<SourceSink>();
        public IconList<Exposure> PexpList = new IconList<Exposure>();
        public IconList<Note> NoteList = new IconList<Note>();
        public SortedElementList<ElementName, AHSystem> AhsList = new SortedElementList<ElementName, AHSystem>();
        public List<OccupancySchedule> OccDaySchedList = new List<OccupancySchedule>();
        /// <summary>
        /// The ambient zone, outside the building.
        /// </summary>
        public Zone ambt = new Zone();
        public clsContamElements ContamElements = new clsContamElements();

        public IconList<baseControl> CtrlList = new IconList<baseControl>();
        public IconList<ctrlse> SctrleList = new IconList<ctrlse>();
        /// <summary>
        /// The subnode list of the super node or element whose drawing is being read.
        /// </summary>
        public IconList<baseControl> CurrentSubNodeList;
        public enumSEdef SEdef;

        public LevelLinkedList levels = new LevelLinkedList();
        /// <summary>
        /// The sketchpad of the drawing program, and the size of its grid.
        /// </summary>
        public clsSketchArrays SketchArrays;
        public int Height, Width;

        public RCDAT RunControlData;
        /// <summary>
        /// The weather and contaminant files, "null" when there are none.
        /// </summary>
        public string WTHfile = "null", CTMfile = "null";
        public clsCdvFile CVFfile = new clsCdvFile(), DVFfile = new clsCdvFile();
        public bool UseWPC;
        /// <summary>
        /// Set when the elements were renumbered, and when the project needs to be saved.
        /// </summary>
        public bool renumber, saveprjf;
    }

    /// <summary>
    /// The contaminants the project simulates.
    /// </summary>
    public class clsContamElements
    {
        public int nCtms;
    }

    /// <summary>
    /// A continuous or discrete values file, which holds values for the control nodes it names.
    /// </summary>
    public class clsCdvFile
    {
        public List<string> NodeNames = new List<string>();

        /// <summary>
        /// True when the file holds no values for the named node.
        /// </summary>
        public bool cdvn_test(string Name)
        {
            return !NodeNames.Contains(Name);
        }
    }
}
