namespace ContamBase.nsUnits
{
    /// <summary>
    /// Base class to wrap a numeric value and associated units.
    /// 
    /// The derived class can do whatever convenience things it needs to
    /// </summary>
    public class UnitData
    {
        /// <summary>
        /// This is always in base units
        /// </summary>
        private short units;
        private float value;

        public short Units
        {
            get { return units; }
            set { units = value; }
        }
        public float Value
        {
            get { return value; }
            set { this.value = value; }
        }

        public UnitData Copy()
        {
            UnitData data = new UnitData();
            data.units = this.units;
            data.value = this.value;
            return data;
        }

        public override string ToString()
        {
            return Value + " " + Units;
        }
    }

    /// <summary>
    /// This extends the unit data with a species.
    /// </summary>
    public class SpeciesUnitData : UnitData
    {
        /// <summary>
        /// The species is shared by reference with the source, including in Copy.
        /// </summary>
        public nsElements.ISpecies Species;

        public SpeciesUnitData(nsElements.ISpecies Species)
            : base()
        {
            this.Species = Species;
        }

        public SpeciesUnitData Copy()
        {
            SpeciesUnitData units = new SpeciesUnitData(Species);
            units.Units = this.Units;
            units.Value = this.Value;
            return units;
        }
    }
}
