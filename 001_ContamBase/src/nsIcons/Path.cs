namespace ContamBase.nsIcons
{
    /// <summary>
    /// An airflow path between two zones, or a zone and ambient, with its last simulation results.
    /// </summary>
    public class Path
    {
        public enum path_direction { NtoS, StoN, EtoW, WtoE, up, down }

        public int afp_nr;
        public float PressureDiffResult;
        public float Flow0Result;
        public float Flow1Result;
    }
}
