using ContamBase.nsControls;
using ContamBase.nsElements;
using ContamBase.nsElements.nsAirflowElements;

namespace ContamBase.nsIcons
{
    /// <summary>
    /// An airflow path between two zones, or a zone and ambient, with its last simulation results.
    /// </summary>
    public class Path
    {
        public enum path_direction { NtoS, StoN, EtoW, WtoE, up, down }

        /// <summary>
        /// Outdoor air, recirculation, return and exhaust paths of a simple air handling system.
        /// </summary>
        public bool AHS_O, AHS_P, AHS_R, AHS_X;
        public bool WIND, WPC_C, WPC_P;
        public float X, Y, relHt, wPmod, wPset, wazm;
        public typed_afe afe;
        public baseControl ctrl;
        public path_direction dir;
        public Filter fltr;
        public short icon;
        public ILevel ld;
        public WindPressureProfile wp;
        /// <summary>
        /// The zones the path leads from and to.
        /// </summary>
        public Zone zn, zm;
        public int afp_nr;
        public float PressureDiffResult;
        public float Flow0Result;
        public float Flow1Result;
    }
}
