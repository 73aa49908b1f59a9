using System.Collections.Generic;
using ContamBase.nsIcons;

namespace ContamBase
{
    /// <summary>
    /// A level (storey) of the building: its height and the icons drawn on it.
    /// </summary>
    public class Level : ILevel
    {
        private List<clsIcon> icons = new List<clsIcon>();

        public List<clsIcon> Icons
        {
            get { return icons; }
        }

        public ILevel LevelAbove { get; set; }
        public ILevel LevelBelow { get; set; }
        public int nr { get; set; }
        public string Name { get; set; }
        public float Delht { get; set; }
        public float Refht { get; set; }
        public short U_r { get; set; }
        public short U_d { get; set; }

        /// <summary>
        /// A copy of the level with the same icons, not yet linked to other levels.
        /// </summary>
        public ILevel CreateNew()
        {
            Level copy = new Level { nr = nr, Name = Name, Delht = Delht, Refht = Refht, U_r = U_r, U_d = U_d };
            copy.icons.AddRange(icons);
            return copy;
        }
    }
}
