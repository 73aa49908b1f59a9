/*
 * Declares the kinds of source and sink model and the contract for a source element tied to one of
 * those kinds. The enum carries two sets of names for the same values, and a typed source exposes
 * its kind alongside two name strings.
 */
namespace ContamBase
{
    namespace nsElements
    {
        namespace nsSourceSinkElements
        {
            /// <summary>
            /// Values count up from zero, so Pressure_Driven is 5, Power_Law is 8 and
            /// Deposition_Velocity_Resuspension is 11; inserting a member would shift every later
            /// value.
            /// </summary>
            public enum enumSourceType{Boundary_Layer_Diffusion_Controlled = 0,
                                        Burst_Source,
                                        Constant_Coefficient,
                                        Cutoff_Concentration,
                                        Decaying_Source,
                                        Pressure_Driven,
                                        Deposition_Velocity,
                                        Deposition_Rate,
                                        Power_Law, 
                                        Peak,
                                        Super,
                                        Deposition_Velocity_Resuspension,
                                        // ContamLink's names for the same values
                                        BoundaryLayer = Boundary_Layer_Diffusion_Controlled, Burst = Burst_Source, Constant = Constant_Coefficient,
                                        /// <summary>
                                        /// Each alias equals an earlier member, so parsing either
                                        /// name gives the same value, while ToString on such a
                                        /// value may return either name.
                                        /// </summary>
                                        Cutoff = Cutoff_Concentration, DecayingEmissions = Decaying_Source, PressureDriven = Pressure_Driven,
                                        DepositionVelocity = Deposition_Velocity, DepositionRate = Deposition_Rate, NrccPowerLaw = Power_Law,
                                        NrccPeak = Peak, Super_Source = Super, DepositionVelocityResuspension = Deposition_Velocity_Resuspension}

            public interface ITyped_Source : IBaseElement, System.IComparable<ITyped_Source>
            {
                enumSourceType Source_Type
                {
                    get;
                }

                string csse_name
                {
                    get;
                }

                string model_name
                {
                    get;
                }

                ITyped_Source CopyTo(ITyped_Source src);
            }
        }
    }
}
