using System;

namespace ContamBase {
    /// <summary>
    ///  Defines a data structure for the weather simulation results.
    /// </summary>
    public class WRES_DAT {
        /// <summary>
        /// Only the outdoor temperature, barometric pressure and wind speed are reset in the
        /// constructor; every field also defaults to zero.
        /// </summary>
        public Int16 dayofy;
        public Int16 daytyp;
        public Int32 sim_time;
        public float Tambt;
        public float barpres;
        public float windspd;
        public float winddir;

        public WRES_DAT() {
            Tambt = 0;
            barpres = 0;
            windspd = 0;
        }
    }
} //namespace ContamBase
