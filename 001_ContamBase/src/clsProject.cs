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

        public IconList<Zone> ZoneList = new IconList<Zone>();
        public IconList<Path> PathList = new IconList<Path>();
        public IconList<Junction> JctList = new IconList<Junction>();
        public IconList<Duct> DuctList = new IconList<Duct>();
        /// <summary>
        /// The ambient zone, outside the building.
        /// </summary>
        public Zone ambt = new Zone();
        public clsContamElements ContamElements = new clsContamElements();
    }

    /// <summary>
    /// The contaminants the project simulates.
    /// </summary>
    public class clsContamElements
    {
        public int nCtms;
    }
}
