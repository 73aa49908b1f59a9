namespace ContamBase {
    /// <summary>
    /// Defines a data structure for the multizone air state simulation results.
    /// </summary>
    public class ZRES_DAT {
        /// <summary>
        /// No field is set in the constructor, so every value starts at zero.
        /// </summary>
        public int nr;   // zone number
        public float T;  // air temperature
        public float P;  // air pressure
        public float dens;  // mass density

        public ZRES_DAT() {
        }
    }
} //namespace ContamBase
