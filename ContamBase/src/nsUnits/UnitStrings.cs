/*
 * Supplies the display strings for each kind of unit as string arrays, and GetByType picks the
 * array that matches a UnitTypes value. Every property getter builds a new array on each call, so
 * a caller may sort or overwrite what it receives without changing what later calls return. No
 * instance state is kept, so any instance gives the same results. Several arrays are built by
 * extending or interleaving another, so the same string can sit at different positions in
 * different arrays.
 */
using System;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Contains all possible unit strings fro general purpose use.
    /// </summary>
    public class UnitStrings
    {
        /// <summary>
        /// Time Constant Strings.
        /// </summary>
        public string[] TimeConstant
        {
            get
            {
                // Five reciprocal time units; the first three follow the order of Time (s, min,
                // h), followed by day and year.
                string[] TimeStrings = { "1/s", "1/min", "1/h", "1/dy", "1/yr" };
                return TimeStrings;
            }
        }

        /// <summary>
        /// Speed strings.
        /// </summary>
        public string[] Speed
        {
            get
            {
                // Seven entries mixing SI and imperial speeds, with m/s at position 0.
                string[] SpeedStrings = { "m/s", "fpm", "cm/s", "mph", "m/h", "km/h", "knots" };
                return SpeedStrings;
            }
        }

        /// <summary>
        /// Molecular Diffusion strings
        /// </summary>
        public string[] MolecularDiffusion
        {
            get
            {
                // Four diffusivity units, area per time; indices 1 and 3 are both ft² but per
                // second and per hour.
                string[] MolDiffStrings = { "m²/s", "ft²/s", "cm²/s", "ft²/h" };
                return MolDiffStrings;
            }
        }

        /// <summary>
        /// Specific heat strings.
        /// </summary>
        public string[] SpecificHeat
        {
            get
            {
                // Three specific heat units; kJ/kgK comes last even though it is the SI multiple
                // of J/kgK at index 0.
                string[] SpecHeat = {"J/kgK", "Btu/lbF", "kJ/kgK"};
                return SpecHeat;
            }
        }

        /// <summary>
        /// Lengths Strings.
        /// </summary>
        public string[] Length
        {
            get
            {
                // Seven lengths; Area and Volume repeat this order with ² and ³ suffixes, so index
                // 4 is mm, mm² and mm³ in the three arrays.
                string[] LengthStrings = { "m", "ft", "cm", "in", "mm", "dm", "µm" };
                return LengthStrings;
            }
        }

        /// <summary>
        /// Time Strings.
        /// </summary>
        public string[] Time
        {
            get
            {
                // Only seconds, minutes and hours, three entries; TimeConstant extends this list
                // with day and year.
                string[] TimeStrings = { "s", "min", "h" };
                return TimeStrings;
            }
        }

        /// <summary>
        /// Mass Strings.
        /// </summary>
        public string[] Mass
        {
            get
            {
                // Three masses; Mass2 and Mass3 begin with these same three entries in the same
                // order, so indices 0 to 2 mean the same unit in all three.
                string[] MassStrings = { "kg", "lb", "g" };
                return MassStrings;
            }
        }

        /// <summary>
        /// Temperature Strings.
        /// </summary>
        public string[] Temperature
        {
            get
            {
                // Two absolute scales (K, °R) come before the two relative ones (°C, °F), four
                // entries in all.
                string[] TemperatureStrings = { "K", "°R", "°C", "°F" };
                return TemperatureStrings;
            }
        }

        /// <summary>
        /// Pressure Strings except PressureDifference.
        /// </summary>
        public string[] Pressure
        {
            get
            {
                // Seven absolute pressure units, with underscores rather than spaces inside
                // in_H2O, in_Hg and mm_Hg; PressureDifference is a separate two entry list.
                string[] PressureStrings = {"Pa", "in_H2O", "kPa", "in_Hg", "atm", "psi", "mm_Hg"};
                return PressureStrings;
            }
        }

        /// <summary>
        /// Area Strings.
        /// </summary>
        public string[] Area
        {
            get
            {
                // Same seven positions as Length, each squared; for example index 1 is ft in
                // Length and ft² here.
                string[] AreaStrings = { "m²", "ft²", "cm²", "in²", "mm²", "dm²", "µm²" };
                return AreaStrings;
            }
        }

        /// <summary>
        /// Volume Strings.
        /// </summary>
        public string[] Volume
        {
            get
            {
                // Same seven positions as Length, each cubed, so index 6 pairs with the micrometre
                // entry there.
                string[] VolumeStrings = { "m³", "ft³", "cm³", "in³", "mm³", "dm³", "µm³" };
                return VolumeStrings;
            }
        }

        /// <summary>
        /// Flow Strings.
        /// </summary>
        public string[] Flow
        {
            get
            {
                // Nine entries mixing mass flows (kg/s, lb/s, kg/h) with standard volume flows
                // marked by a leading s, such as sm³/s; FlowPerArea follows this exact order.
                string[] FlowStrings = { "kg/s", "scfm", "sL/s", "sm³/s", "sm³/h", "lb/s", "sft³/h", "sL/min", "kg/h" };

                return FlowStrings;
            }
        }

        /// <summary>
        /// Flow per Area Strings.
        /// </summary>
        public string[] FlowPerArea
        {
            get
            {
                // Each entry is the Flow entry at the same index divided by an area: index 0 kg/s
                // becomes kg/s/m², index 1 scfm becomes scfm/ft², so both arrays hold nine items.
                string[] FlowPerAreaStrings = { "kg/s/m²", "scfm/ft²", "sL/s/m²", "sm³/s/m²", "sm³/h/m²", "lb/s/ft²", "sft³/h/ft²", "sL/min/m²", "kg/h/m²" };

                return FlowPerAreaStrings;
            }
        }

        /// <summary>
        /// Density Strings.
        /// </summary>
        public string[] Density
        {
            get
            {
                // Three density units, kg/m³ first, then lb/ft³ and g/cm³.
                string[] DensityStrings = { "kg/m³", "lb/ft³", "g/cm³" };

                return DensityStrings;
            }
        }

        /// <summary>
        /// ConSS Strings.
        /// </summary>
        public string[] ConSS
        {

            get
            {
                // 39 entries: twelve rates per second (mass, Bq, pCi, then volume), the same
                // twelve per minute and per hour, then three count rates #/s, #/min and #/h at the
                // end.
                string[] ConSSStrings ={
                                           "kg/s", "lb/s", "Bq/s", "pCi/s", "g/s", "mg/s", "μg/s", "ng/s",

                                           "m³/s", "L/s", "mL/s", "μL/s", "kg/min", "lb/min", "Bq/min",

                                           "pCi/min", "g/min", "mg/min", "μg/min", "ng/min", "m³/min",

                                           "L/min", "mL/min", "μL/min", "kg/h", "lb/h", "Bq/h", "pCi/h",

                                           "g/h", "mg/h", "μg/h", "ng/h", "m³/h", "L/h", "mL/h", "μL/h", 

                                           "#/s", "#/min", "#/h"

                                       };
                return ConSSStrings;
            }
        }

        /// <summary>
        /// Data Point Flow Type Strings.
        /// </summary>
        public string[] DepFlow
        {
            get
            {
                // 33 entries laid out like ConSS but without the Bq and pCi rates: ten per second,
                // ten per minute, ten per hour, then the three # rates.
                string[] DepFlow ={
                                      "kg/s", "lb/s",  "g/s", "mg/s", "μg/s", "ng/s",

                                      "m³/s", "L/s", "mL/s", "μL/s", "kg/min", "lb/min", "g/min", "mg/min",

                                      "μg/min", "ng/min", "m³/min",

                                      "L/min", "mL/min", "μL/min", "kg/h", "lb/h", "g/h", "mg/h", "μg/h", "ng/h", "m³/h",

                                      "L/h", "mL/h", "μL/h", 

                                      "#/s", "#/min", "#/h"

                                  };
                return DepFlow;
            }
        }

        /// <summary>
        /// Pressure Difference Strings.
        /// </summary>
        public string[] PressureDifference
        {
            get
            {
                // Two entries only, Pa and an inch-of-water unit written differently from the
                // in_H2O entry in Pressure.
                string[] PressDiff = { "Pa","in. H20"};
                return PressDiff;
            }
        }

        /// <summary>
        /// Volumetric Flow Strings.
        /// </summary>
        public string[] VolumeFlow
        {
            get
            {
                // Six volumetric flows with no standard-condition prefix, unlike the sm³/s and
                // sL/s entries in Flow.
                string[] VolFlow = { "m³/s", "cfm", "L/s", "L/min", "m³/h", "ft³/h"};
                return VolFlow;
            }
        }

        /// <summary>
        /// Duct Leakage Strings.
        /// </summary>
        public string[] DuctLeakage
        {
            get
            {
                // Two leakage units, flow per duct surface area; the imperial one is scaled per
                // 100 ft².
                string[] DuctLeak = { "L/s/m²", "cfm/100ft²" };

                return DuctLeak;
            }
        }

        /// <summary>
        /// Area per Area Strings.
        /// </summary>
        public string[] Leak3
        {
            get
            {
                // Three area-per-area ratios, SI, imperial, then cm²/m²; GetByType returns this
                // for UnitTypes.Leak3.
                string[] ConSSStrings = { "m²/m²", "in²/ft²", "cm²/m²"};
                return ConSSStrings;
            }
        }

        /// <summary>
        /// Area per Length Strings.
        /// </summary>
        public string[] Leak2
        {
            get
            {
                // Three area-per-length units in the same SI, imperial, cm² order as Leak3;
                // returned for UnitTypes.Leak2.
                string[] ConSSStrings = { "m²/m", "in²/ft", "cm²/m"};

                return ConSSStrings;
            }
        }

        /// <summary>
        /// Mass2 Strings.
        /// </summary>
        public string[] Mass2
        {
            get
            {
                // Mass plus a count unit # at index 3, four entries.
                string[] Mass2 = { "kg", "lb", "g", "#"};

                return Mass2;
            }
        }

        /// <summary>
        /// Mass3 Strings.
        /// </summary>
        public string[] Mass3
        {
            get
            {
                // Mass2 plus the activity units Bq and pCi at indices 4 and 5, six entries; the
                // local array name matches the one in Mass2, but each getter builds its own array.
                string[] Mass2 = { "kg", "lb", "g", "#", "Bq", "pCi" };

                return Mass2;
            }
        }

        /// <summary>
        /// ConcentrationMP Strings.
        /// </summary>
        public string[] ConcentrationMP
        {
            get
            {
                // 42 entries: kg/kg, ppm and ppb, then mass, volume and count concentrations;
                // ConcentrationM is this list without the six trailing # entries.
                string[] Concentration = {
                                             "kg/kg", "ppm", "ppb", "kg/m³", "lb/lb", "lb/ft³",

                                             "g/kg", "g/m³", "g/lb", "g/ft³", "mg/kg", "mg/m³",

                                             "mg/lb", "mg/ft³", "μg/kg", "μg/m³", "μg/lb", "μg/ft³",

                                             "ng/kg", "ng/m³", "ng/lb", "ng/ft³", "m³/kg", "m³/m³",

                                             "ft³/lb", "ft³/ft³", "L/kg", "L/m³", "L/lb", "L/ft³",

                                             "mL/kg", "mL/m³", "mL/lb", "μL/kg", "μL/m³", "μL/lb",

                                             "#/kg", "#/m³", "#/lb", "#/ft³", "#/L", "#/cm³"
                                         };
                return Concentration;
            }
        }

        /// <summary>
        /// ConcentrationMDP Strings.
        /// </summary>
        public string[] ConcentrationMDP
        {
            get
            {
                // 46 entries: ConcentrationMP with four activity units inserted after ppb, which
                // shifts later entries by four, so kg/m³ is at index 3 in ConcentrationMP but
                // index 7 here.
                string[] Concentration = {
                                             "kg/kg", "ppm", "ppb", "Bq/kg", "Bq/m³", "pCi/lb", "pCi/L",
                                             
                                             "kg/m³", "lb/lb", "lb/ft³",
                                             
                                             "g/kg", "g/m³", "g/lb", "g/ft³", "mg/kg", "mg/m³",

                                             "mg/lb", "mg/ft³", "μg/kg", "μg/m³", "μg/lb", "μg/ft³",

                                             "ng/kg", "ng/m³", "ng/lb", "ng/ft³", "m³/kg", "m³/m³",

                                             "ft³/lb", "ft³/ft³", "L/kg", "L/m³", "L/lb", "L/ft³",

                                             "mL/kg", "mL/m³", "mL/lb", "μL/kg", "μL/m³", "μL/lb",

                                             "#/kg",  "#/m³", "#/lb", "#/ft³", "#/L", "#/cm³"
                                         };
                return Concentration;
            }
        }

        /// <summary>
        /// ConcentrationMD Strings.
        /// </summary>
        public string[] ConcentrationMD
        {
            get
            {
                // 40 entries: ConcentrationMDP without the six trailing # entries, so it keeps the
                // four activity units after ppb.
                string[] Concentration = {
                                             "kg/kg", "ppm", "ppb", "Bq/kg", "Bq/m³", "pCi/lb", "pCi/L",
                                             
                                             "kg/m³", "lb/lb", "lb/ft³",
                                             
                                             "g/kg", "g/m³", "g/lb", "g/ft³", "mg/kg", "mg/m³",

                                             "mg/lb", "mg/ft³", "μg/kg", "μg/m³", "μg/lb", "μg/ft³",

                                             "ng/kg", "ng/m³", "ng/lb", "ng/ft³", "m³/kg", "m³/m³",

                                             "ft³/lb", "ft³/ft³", "L/kg", "L/m³", "L/lb", "L/ft³",

                                             "mL/kg", "mL/m³", "mL/lb", "μL/kg", "μL/m³", "μL/lb"
                                         };
                return Concentration;
            }
        }

        /// <summary>
        /// ConcentrationM Strings.
        /// </summary>
        public string[] ConcentrationM
        {
            get
            {
                // 36 entries, the base list shared by the other mass concentration arrays:
                // ConcentrationMP appends # units and ConcentrationMD inserts activity units after
                // ppb.
                string[] Concentration = {
                                             "kg/kg", "ppm", "ppb", "kg/m³", "lb/lb", "lb/ft³",
                                             
                                             "g/kg", "g/m³", "g/lb", "g/ft³", "mg/kg", "mg/m³",

                                             "mg/lb", "mg/ft³", "μg/kg", "μg/m³", "μg/lb", "μg/ft³",

                                             "ng/kg", "ng/m³", "ng/lb", "ng/ft³", "m³/kg", "m³/m³",

                                             "ft³/lb", "ft³/ft³", "L/kg", "L/m³", "L/lb", "L/ft³",

                                             "mL/kg", "mL/m³", "mL/lb", "μL/kg", "μL/m³", "μL/lb"
                                         };
                return Concentration;
            }
        }

        /// <summary>
        /// ConcentrationP Strings.
        /// </summary>
        public string[] ConcentrationP
        {
            get
            {
                // 26 entries with no ppm, ppb or volume-based units; it ends with six #
                // concentrations, and ConcentrationN is this list without them.
                string[] Concentration = {
                                             "kg/kg", "kg/m³", "lb/lb", "lb/ft³",
                                             
                                             "g/kg", "g/m³", "g/lb", "g/ft³", "mg/kg", "mg/m³",

                                             "mg/lb", "mg/ft³", "μg/kg", "μg/m³", "μg/lb", "μg/ft³",

                                             "ng/kg", "ng/m³", "ng/lb", "ng/ft³", "#/kg", "#/m³",

                                             "#/lb", "#/ft³", "#/L", "#/cm³"
                                         };
                return Concentration;
            }
        }

        /// <summary>
        /// ConcentrationN Strings.
        /// </summary>
        public string[] ConcentrationN
        {

            get
            {
                // 20 entries, ConcentrationP minus its # units, leaving mass per mass and mass per
                // volume only.
                string[] Concentration = {
                                             "kg/kg", "kg/m³", "lb/lb", "lb/ft³",
                                             
                                             "g/kg", "g/m³", "g/lb", "g/ft³", "mg/kg", "mg/m³",

                                             "mg/lb", "mg/ft³", "μg/kg", "μg/m³", "μg/lb", "μg/ft³",

                                             "ng/kg", "ng/m³", "ng/lb", "ng/ft³"
                                         };
                return Concentration;
            }
        }

        /// <summary>
        /// Energy Strings.
        /// </summary>
        public string[] Energy
        {
            get
            {
                // Two entries, W first and BTU second.
                string[] EnergyStrings = { "W", "BTU" };
                return EnergyStrings;
            }
        }

        /// <summary>
        /// Heat Gains Strings.
        /// </summary>
        public string[] HeatGains
        {
            get
            {
                // Two heat gain flux units, W/m² and BTU/h/ft², in SI then imperial order.
                string[] EnergyStrings = { "W/m²", "BTU/h/ft²" };
                return EnergyStrings;
            }
        }

        /// <summary>
        /// Return an array of Strings for the given Unit type. 
        /// </summary>
        /// <param name="UnitType">The Unit Type you want Strings for.</param>
        /// <returns></returns>
        public string[] GetByType(UnitTypes UnitType)
        {
            // Each case reads the matching property, so the caller gets a freshly built array;
            // several enum names differ from the property names, such as Mol_Diff to
            // MolecularDiffusion and Vol_Flow to VolumeFlow.
            switch (UnitType)
            {
                case UnitTypes.Area:
                    {
                        return Area;
                    }

                case UnitTypes.Concentration_M:
                    {
                        return ConcentrationM;
                    }

                case UnitTypes.Concentration_MD:
                    {
                        return ConcentrationMD;
                    }

                case UnitTypes.Concentration_MDP:
                    {
                        return ConcentrationMDP;
                    }

                case UnitTypes.Concentration_MP:
                    {
                        return ConcentrationMP;
                    }

                case UnitTypes.Concentration_N:
                    {
                        return ConcentrationN;
                    }

                case UnitTypes.Concentration_P:
                    {
                        return ConcentrationP;
                    }

                // ConcSS maps to ConSS, the 39 entry source rate list, not to DepFlow.
                case UnitTypes.ConcSS:
                    {
                        return ConSS;
                    }
                    
                case UnitTypes.Density:
                    {
                        return Density;
                    }

                case UnitTypes.DepFlow:
                    {
                        return DepFlow;
                    }

                // Duct_Leak returns the two entries of DuctLeakage, where index 1 is cfm/100ft².
                case UnitTypes.Duct_Leak:
                    {
                        return DuctLeakage;
                    }

                case UnitTypes.Energy:
                    {
                        return Energy;
                    }

                case UnitTypes.Flow:
                    {
                        return Flow;
                    }

                case UnitTypes.FlowPerArea:
                    {
                        return FlowPerArea;
                    }

                case UnitTypes.HeatGains:
                    {
                        return HeatGains;
                    }

                // Leak2 and Leak3 map to properties of the same names: area per length and area
                // per area.
                case UnitTypes.Leak2:
                    {
                        return Leak2;
                    }

                case UnitTypes.Leak3:
                    {
                        return Leak3;
                    }
                    
                case UnitTypes.Length:
                    {
                        return Length;
                    }

                case UnitTypes.Mass:
                    {
                        return Mass;
                    }

                case UnitTypes.Mass2:
                    {
                        return Mass2;
                    }

                case UnitTypes.Mass3:
                    {
                        return Mass3;
                    }
                    
                case UnitTypes.Mol_Diff:
                    {
                        return MolecularDiffusion;
                    }

                case UnitTypes.Pressure:
                    {
                        return Pressure;
                    }

                case UnitTypes.Pressure_Diff:
                    {
                        return PressureDifference;
                    }

                // Spec_Heat maps to SpecificHeat, whose three entries are J/kgK, Btu/lbF and
                // kJ/kgK.
                case UnitTypes.Spec_Heat:
                    {
                        return SpecificHeat;
                    }

                case UnitTypes.Speed:
                    {
                        return Speed;
                    }

                case UnitTypes.Temperature:
                    {
                        return Temperature;
                    }

                case UnitTypes.Time:
                    {
                        return Time;
                    }

                case UnitTypes.Time_Constant:
                    {
                        return TimeConstant;
                    }

                case UnitTypes.Vol_Flow:
                    {
                        return VolumeFlow;
                    }

                case UnitTypes.Volume:
                    {
                        return Volume;
                    }

                // Any UnitTypes value without a case here, including an undefined integer cast to
                // the enum, yields null, so callers must check before indexing.
                default:
                    {
                        return null;
                    }
            }
        }
    }
}
