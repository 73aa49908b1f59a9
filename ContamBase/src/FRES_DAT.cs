namespace ContamBase {
    /// <summary>
    /// Defines a data structure for the airflow simulation results.
    /// </summary>
    public class FRES_DAT {
        public int nr;      // the flow path number
        public float dP;    // pressure difference in Pa
        /// <summary>
        /// Both directions are kept, so net flow is Flow0 minus Flow1, e.g. 0.3 and 0.1 give 0.2
        /// kg/s toward zone 1.
        /// </summary>
        public float Flow0; // flow in 0->1 direction in kg/s
        public float Flow1; // flow in 1->0 direction in kg/s

        public FRES_DAT() {
            dP = 0f;
            Flow1 = 0f;
            Flow0 = 0f;
        }
    }
} //namespace ContamBase
