/*
 * Declares the direction of a unit conversion and the numbered categories of physical quantity
 * that units belong to.
 */
namespace ContamBase
{
    namespace nsUnits
    {
        /// <summary>
        /// SItoIP and Internal are alternative names for 1 and 2, not new values.
        /// </summary>
        public enum UnitDirection { base_to_non_base = 1, non_base_to_base = 2, SItoIP = base_to_non_base, Internal = non_base_to_base }
        public enum UnitTypes 
        { 
            Time_Constant = 0, 
            Speed = 1,
            Mol_Diff = 2, 
            Spec_Heat = 3, 
            Length = 4, 
            Time = 5,
            Mass = 6, 
            Temperature = 7, 
            Pressure = 8, 
            Area = 9,
            Volume = 10, 
            Flow = 11, 
            Density = 12, 
            ConcSS = 13,
            Pressure_Diff = 14, 
            Vol_Flow = 15, 
            Duct_Leak = 16, 
            Leak3 = 17,
            Leak2 = 18, 
            Mass2 = 19, 
            Mass3 = 20, 
            Concentration_MP = 21,
	        Concentration_MDP = 22, 
            Concentration_MD = 23, 
            Concentration_M = 24,
	        Concentration_P = 25, 
            Concentration_N = 26, 
            Energy = 27,
            HeatGains = 28,
            FlowPerArea = 29,
            ConcentrationMP = Concentration_MP, ConcentrationMDP = Concentration_MDP, ConcentrationMD = Concentration_MD, ConcentrationM = Concentration_M, ConcentrationP = Concentration_P, ConcentrationN = Concentration_N,
            /// <summary>
            /// Without the explicit 30, DepFlow would follow ConcentrationN (26) and become 27, the
            /// same value as Energy.
            /// </summary>
            DepFlow = 30
        }

        /// <summary>
        /// Unit indexes that the code names: mgh is "mg/h" in UnitStrings.ConSS.
        /// </summary>
        public enum enumUnitStandard { mgh = 29 }
    }
}
