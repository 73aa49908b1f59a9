using System;
using ContamBase.nsUnits;

namespace ContamBase.nsElements
{
    /// <summary>
    /// A contaminant species. Each float quantity is stored in base units, with the index of the
    /// unit it is shown in beside it.
    /// </summary>
    public class Species : BaseElement, ISpecies
    {
        public Species()
            : base(ElementGroup.Species)
        {
        }

        public float MolecularDiffusion { get; set; }
        public Int16 MolecularDiffusionUnits { get; set; }
        public float DefaultConcentration { get; set; }
        public Int16 DefaultConcentrationUnits { get; set; }
        public float EffectiveDensity { get; set; }
        public Int16 EffectiveDensityUnits { get; set; }
        public float MeanDiameter { get; set; }
        public Int16 MeanDiameterUnits { get; set; }
        public float MolecularWeight { get; set; }
        public float SpecificHeat { get; set; }
        public Int16 SpecificHeatUnits { get; set; }
        public bool NonTrace { get; set; }
        public bool Simulated { get; set; }
        public float DecayRate { get; set; }
        public Int16 DecayRateUnits { get; set; }

        /// <summary>
        /// The concentration units a species can be given in: per mole (M) with a molecular
        /// weight, radioactive (D) with a decay rate as well, per particle (P) with a diameter
        /// and a density, otherwise mass only (N).
        /// </summary>
        public UnitTypes GetConcUnitType()
        {
            bool m = MolecularWeight > 0f;
            bool d = m && DecayRate > 0f;
            bool p = MeanDiameter > 0f && EffectiveDensity > 0f;
            if (d) return p ? UnitTypes.Concentration_MDP : UnitTypes.Concentration_MD;
            if (m) return p ? UnitTypes.Concentration_MP : UnitTypes.Concentration_M;
            return p ? UnitTypes.Concentration_P : UnitTypes.Concentration_N;
        }

        public Species Copy()
        {
            return (Species)MemberwiseClone();
        }

        IBaseElement IBaseElement.Copy()
        {
            return Copy();
        }

        public ISpecies CreateNew()
        {
            return Copy();
        }

        int IComparable<ISpecies>.CompareTo(ISpecies other)
        {
            return CompareNames(Name, other.Name);
        }
    }
}
