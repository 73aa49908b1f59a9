/*
 * Holds the user's display color choices as per-instance byte fields, each with a default from its
 * initializer, together with one static palette of 40 opaque colors shared by every instance. The
 * class has no methods, so callers read and assign the fields directly.
 */
using System.Drawing;

namespace ContamBase
{
    /// <summary>
    /// Singleton class to store color/configuration data about the user's preferences.
    /// Singlton instance is stored in modProjectFile.
    /// </summary>
    public class clsConfiguration
    {
        /// <summary>
        /// This field has no initializer, so it starts at 0, unlike the other color fields.
        /// </summary>
        public byte cColor_Sketch_foreground;
        /// <summary>
        /// These are plain public bytes with no range check, so any value from 0 to 255 can be
        /// stored.
        /// </summary>
        public byte cColor_Sketch_background = (byte)39;
        public byte cColor_Controls = (byte)15;
        public byte cColor_Undefined = (byte)1;
        public byte cColor_Draw_line = (byte)5;
        public byte cColor_Sublevel = (byte)37;
        public byte cColor_Flow_result_lines = (byte)17;
        public byte cColor_Ducts = (byte)26;
        public byte cColor_Pres_result_lines = (byte)3;
        public byte cColor_Sketch_error = (byte)2;
        public byte cColor_Sketch_cursor = (byte)4;
        public byte cColor_Highlight = (byte)13;

        /// <summary>
        /// The array is static readonly, so its reference is fixed and shared by all instances, but
        /// its elements can still be reassigned. Every entry has alpha 255, and the entries are
        /// laid out as eight groups of five.
        /// </summary>
        public static readonly Color[] cColor_Usercolors =
        { 
            Color.FromArgb(255, 0, 0, 0), 
            Color.FromArgb(255, 128, 0, 0), 
            Color.FromArgb(255, 255, 0, 0),
            Color.FromArgb(255, 255, 65, 227),
            Color.FromArgb(255, 243, 121, 121),

            Color.FromArgb(255, 170, 85, 0),
            Color.FromArgb(255, 255, 102, 0), 
            Color.FromArgb(255, 255, 153, 0), 
            Color.FromArgb(255, 255, 204, 0), 
            Color.FromArgb(255, 255, 204, 153), 

            Color.FromArgb(255, 51, 51, 0), 
            Color.FromArgb(255, 128, 128, 0), 
            Color.FromArgb(255, 153, 204, 0), 
            Color.FromArgb(255, 255, 255, 0), 
            Color.FromArgb(255, 255, 255, 153),

            Color.FromArgb(255, 0, 51, 0), 
            Color.FromArgb(255, 0, 128, 0), 
            Color.FromArgb(255, 51, 153, 102),
            Color.FromArgb(255, 0, 255, 0), 
            Color.FromArgb(255, 204, 255, 204), 

            Color.FromArgb(255, 0, 51, 102), 
            Color.FromArgb(255, 0, 128, 128), 
            Color.FromArgb(255, 51, 204, 204), 
            Color.FromArgb(255, 0, 255, 255), 
            Color.FromArgb(255, 204, 255, 255), 

            Color.FromArgb(255, 0, 0, 128), 
            Color.FromArgb(255, 0, 0, 255), 
            Color.FromArgb(255, 51, 102, 255), 
            Color.FromArgb(255, 0, 204, 255), 
            Color.FromArgb(255, 204, 255, 255), 

            Color.FromArgb(255, 51, 51, 153), 
            Color.FromArgb(255, 102, 102, 153), 
            Color.FromArgb(255, 128, 0, 128), 
            Color.FromArgb(255, 153, 51, 102), 
            Color.FromArgb(255, 204, 153, 255),

            Color.FromArgb(255, 51, 51, 51), 
            Color.FromArgb(255, 128, 128, 128), 
            Color.FromArgb(255, 150, 150, 150), 
            Color.FromArgb(255, 192, 192, 192), 
            Color.FromArgb(255, 255, 255, 255)   
        };
    }
}
