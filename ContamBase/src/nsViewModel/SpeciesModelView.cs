/*
 * Exposes one species element to a WPF view as bindable text and unit selections. Each numeric
 * quantity is kept in the species in base units and shown as a formatted string in the chosen
 * non-base unit. Changing a unit recomputes the string, and validating a string parses it back to
 * base units and writes it into the species. The default concentration unit is the current item of
 * a collection view over a list of unit names. That list depends on the species' concentration
 * unit type, which ValidateProperty re-checks after edits to molecular weight, mean diameter,
 * decay rate or effective density.
 */
using System;
using System.ComponentModel;
using System.Collections.ObjectModel;
using System.Windows.Data;

using ContamBase.nsElements;
using ContamBase.nsUnits;

namespace ContamBase.nsViewModel
{
    public class SpeciesModelView : BaseElementViewModel
    {
        /// <summary>
        /// Wraps ConcentrationUnitStrings so the unit names can be exposed as an ICollectionView
        /// with a current item.
        /// </summary>
        private CollectionViewSource UnitViewSource;
        /// <summary>
        /// Backing store for Species; every property below reads and writes through this element.
        /// </summary>
        private ContamBase.nsElements.ISpecies species;
        private ICollectionView defaultConcentrationUnits;
        /// <summary>
        /// Default concentration as displayed, expressed in the selected concentration unit rather
        /// than in base units.
        /// </summary>
        private string defaultConcentrationString;
        /// <summary>
        /// Unit names for the current concentration unit type; an entry's position is the short
        /// index stored in Species.DefaultConcentrationUnits.
        /// </summary>
        private ObservableCollection<string> concentrationUnitStrings;
        /// <summary>
        /// These text fields hold user input in non-base units until ValidateProperty parses it
        /// back into the species.
        /// </summary>
        private string effectiveDensityString;
        private string decayRateString;
        private string meanDiameterString;
        private string molecularDiffusionString;
        private string specificHeatString;
        /// <summary>
        /// Molecular weight text, formatted with the invariant culture and never unit-converted.
        /// </summary>
        private string MolecularWeightString;

        /// <summary>
        /// Builds the view model around a species; a null species raises ArgumentException.
        /// </summary>
        public SpeciesModelView(ContamBase.nsElements.ISpecies Species, ObservableCollection<ContamBase.nsElements.IBaseElement> SpeciesList
            )
            : base(Species, SpeciesList)
        {
            if (Species == null) throw new ArgumentException("Species argument cannot be null.");

            UnitViewSource = new CollectionViewSource();
            species = Species;

            // The list is filled before it becomes the view source so that the indexer used by
            // MoveCurrentTo has entries; an index outside the list throws
            // ArgumentOutOfRangeException.
            ConcentrationUnitStrings = new ObservableCollection<string>();
            RefreshConcentrationUnits();
            UnitViewSource.Source = ConcentrationUnitStrings;
            DefaultConcentrationUnits = UnitViewSource.View;
            // Removing before adding guarantees a single subscription, so one selection change
            // runs View_CurrentChanged only once.
            DefaultConcentrationUnits.CurrentChanged -= new EventHandler(View_CurrentChanged);
            DefaultConcentrationUnits.CurrentChanged += new EventHandler(View_CurrentChanged);
            // When this changes the current item, CurrentChanged fires, writes the same index back
            // to the species and computes DefaultConcentrationString.
            DefaultConcentrationUnits.MoveCurrentTo(ConcentrationUnitStrings[Species.DefaultConcentrationUnits]);

            MolecularWeightString = Species.MolecularWeight.ToString(System.Globalization.CultureInfo.InvariantCulture);
            // Each display string converts the stored base value into the species' chosen unit
            // before formatting.
            SpecificHeatString = NumberFormater.Format(SpecHeatConverter.UnitConvert(Species.SpecificHeat, Species.SpecificHeatUnits, UnitDirection.base_to_non_base));
            MolecularDiffusionString = NumberFormater.Format(MolecularDiffusionConverter.UnitConvert(Species.MolecularDiffusion, Species.MolecularDiffusionUnits, UnitDirection.base_to_non_base));
            MeanDiameterString = NumberFormater.Format(LengthConverter.UnitConvert(Species.MeanDiameter, Species.MeanDiameterUnits, UnitDirection.base_to_non_base));
            DecayRateString = NumberFormater.Format(TimeConstantConverter.UnitConvert(Species.DecayRate, Species.DecayRateUnits, UnitDirection.base_to_non_base));
            EffectiveDensityString = NumberFormater.Format(DensityConverter.UnitConvert(Species.EffectiveDensity, Species.EffectiveDensityUnits, UnitDirection.base_to_non_base));
            // ConcentrationConverter holds the species in a shared static property, so this class
            // reassigns it before every concentration conversion.
            ConcentrationConverter.SpeciesForConversion = Species;
            DefaultConcentrationString = NumberFormater.Format(ConcentrationConverter.UnitConvert(Species.DefaultConcentration, Species.DefaultConcentrationUnits, UnitDirection.base_to_non_base));
        }


        /// <summary>
        /// Runs when the selected concentration unit changes: stores the new index in the species
        /// and redisplays the unchanged base concentration in that unit. Example: selecting the
        /// second name in the list gives d = 1.
        /// </summary>
        void View_CurrentChanged(object sender, EventArgs e)
        {
            short d = (short)ConcentrationUnitStrings.IndexOf((string) DefaultConcentrationUnits.CurrentItem);
            // IndexOf gives -1 when the current item is null or absent from the list, for example
            // while RefreshConcentrationUnits clears and refills it; the species is then left
            // unchanged.
            if (d < 0) return;
            Species.DefaultConcentrationUnits = d;
            ConcentrationConverter.SpeciesForConversion = Species;
            DefaultConcentrationString = NumberFormater.Format(ConcentrationConverter.UnitConvert(Species.DefaultConcentration, Species.DefaultConcentrationUnits, UnitDirection.base_to_non_base));
        }


        /// <summary>
        /// Read-only; the species instance is fixed at construction.
        /// </summary>
        public ContamBase.nsElements.ISpecies Species
        {
            get { return species; }
        }
        public ICollectionView DefaultConcentrationUnits
        {
            get { return defaultConcentrationUnits; }
            set
            {
                defaultConcentrationUnits = value;
                OnPropertyChanged("DefaultConcentrationUnits");
            }
        }
        /// <summary>
        /// Setting this only updates the text; the species value changes when ValidateProperty runs
        /// for this property name.
        /// </summary>
        public string DefaultConcentrationString
        {
            get { return defaultConcentrationString; }
            set
            {
                defaultConcentrationString = value;
                OnPropertyChanged("DefaultConcentrationString");
            }
        }
        public ObservableCollection<string> ConcentrationUnitStrings
        {
            get { return concentrationUnitStrings; }
            set
            {
                concentrationUnitStrings = value;
                OnPropertyChanged("ConcentrationUnitStrings");
            }
        }
        public string EffectiveDensityString
        {
            get { return effectiveDensityString; }
            set
            {
                effectiveDensityString = value;
                OnPropertyChanged("EffectiveDensityString");
            }
        }
        /// <summary>
        /// Each unit property follows one pattern: the setter stores the unit index in the species,
        /// then recomputes the display string from the unchanged base value, so the shown number
        /// changes but the stored quantity does not.
        /// </summary>
        public short EffectiveDensityUnits
        {
            get { return Species.EffectiveDensityUnits; }
            set
            {
                Species.EffectiveDensityUnits = value;
                OnPropertyChanged("EffectiveDensityUnits");
                EffectiveDensityString = NumberFormater.Format(DensityConverter.UnitConvert(Species.EffectiveDensity, Species.EffectiveDensityUnits, UnitDirection.base_to_non_base));
            }
        }
        public string DecayRateString
        {
            get { return decayRateString; }
            set
            {
                decayRateString = value;
                OnPropertyChanged("DecayRateString");
            }
        }
        public short DecayRateUnits
        {
            get { return Species.DecayRateUnits; }
            set
            {
                Species.DecayRateUnits = value;
                OnPropertyChanged("DecayRateUnits");
                DecayRateString = NumberFormater.Format(TimeConstantConverter.UnitConvert(Species.DecayRate, Species.DecayRateUnits, UnitDirection.base_to_non_base));
            }
        }
        public string MeanDiameterString
        {
            get { return meanDiameterString; }
            set
            {
                meanDiameterString = value;
                OnPropertyChanged("MeanDiameterString");
            }
        }
        public short MeanDiameterUnits
        {
            get { return Species.MeanDiameterUnits; }
            set
            {
                Species.MeanDiameterUnits = value;
                OnPropertyChanged("MeanDiameterUnits");
                MeanDiameterString = NumberFormater.Format(LengthConverter.UnitConvert(Species.MeanDiameter, Species.MeanDiameterUnits, UnitDirection.base_to_non_base));
            }
        }
        public string MolecularDiffusionString
        {
            get { return molecularDiffusionString; }
            set
            {
                molecularDiffusionString = value;
                OnPropertyChanged("MolecularDiffusionString");
            }
        }
        public short MolecularDiffusionUnits
        {
            get { return Species.MolecularDiffusionUnits; }
            set
            {
                Species.MolecularDiffusionUnits = value;
                OnPropertyChanged("MolecularDiffusionUnits");
                MolecularDiffusionString = NumberFormater.Format(MolecularDiffusionConverter.UnitConvert(Species.MolecularDiffusion, Species.MolecularDiffusionUnits, UnitDirection.base_to_non_base));
            }
        }
        public string SpecificHeatString
        {
            get { return specificHeatString; }
            set
            {
                specificHeatString = value;
                OnPropertyChanged("SpecificHeatString");
            }
        }
        public short SpecificHeatUnits
        {
            get { return Species.SpecificHeatUnits; }
            set
            {
                Species.SpecificHeatUnits = value;
                OnPropertyChanged("SpecificHeatUnits");
                SpecificHeatString = NumberFormater.Format(SpecHeatConverter.UnitConvert(Species.SpecificHeat, Species.SpecificHeatUnits, UnitDirection.base_to_non_base));
            }
        }
        /// <summary>
        /// Unlike the other text properties this one has no String suffix, and ValidateProperty
        /// matches it under the name MolecularWeight.
        /// </summary>
        public string MolecularWeight
        {
            get { return MolecularWeightString; }
            set
            {
                MolecularWeightString = value;
                OnPropertyChanged("MolecularWeight");
            }
        }
        /// <summary>
        /// NonTrace and Simulated pass straight through to the species with no validation.
        /// </summary>
        public bool NonTrace
        {
            get { return Species.NonTrace; }
            set
            {
                Species.NonTrace = value;
                OnPropertyChanged("NonTrace");
            }
        }
        public bool Simulated
        {
            get { return Species.Simulated; }
            set
            {
                Species.Simulated = value;
                OnPropertyChanged("Simulated");
            }
        }



        /// <summary>
        /// Returns an error message for the named property, or null when it is valid or not handled
        /// here; base validation runs first and its message takes precedence. Each case parses the
        /// text with the invariant culture, converts from the chosen unit to base units and stores
        /// the result before the range check, so a negative value is kept in the species even when
        /// a message is returned.
        /// </summary>
        protected override string ValidateProperty(String PropertyName)
        {
            string tempStr = base.ValidateProperty(PropertyName);
            if (tempStr != null) return tempStr;

            UnitTypes oldUnits, newUnits;
            short newUnitValue;
            switch (PropertyName)
            {
                case "MolecularWeight":
                    // The concentration unit type is sampled before and after the edit because the
                    // species derives it from its properties; a different type means the stored
                    // unit index refers to a different list.
                    oldUnits = Species.GetConcUnitType();
                    try
                    {
                        // Convert.ToSingle returns 0 for a null string and throws on text such as
                        // "1,5" or an empty string, which the catch turns into a message.
                        Species.MolecularWeight = Convert.ToSingle(MolecularWeightString,System.Globalization.CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }

                    newUnits = Species.GetConcUnitType();

                    if (oldUnits != newUnits)
                    {
                        // Maps the old unit index to its counterpart in the new unit type, then
                        // rebuilds the name list and reselects so the view points at the mapped
                        // entry.
                        newUnitValue = nsElements.SpeciesUtilities.ConvertConcUnits(oldUnits, newUnits, Species.DefaultConcentrationUnits);
                        Species.DefaultConcentrationUnits = newUnitValue;
                        RefreshConcentrationUnits();
                        DefaultConcentrationUnits.MoveCurrentTo(ConcentrationUnitStrings[Species.DefaultConcentrationUnits]);
                    }
                    if (Species.MolecularWeight < 0f) return "Molecular Weight must be greater than or equal to zero.";
                    break;
                // Specific heat and molecular diffusion do not re-check the concentration unit
                // type, so no unit remapping follows them.
                case "SpecificHeatString":
                    double sh;
                    try
                    {
                        sh = Convert.ToDouble(SpecificHeatString, System.Globalization.CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }

                    // The cast narrows the converted double to the species' float field.
                    Species.SpecificHeat = (float)SpecHeatConverter.UnitConvert(sh, Species.SpecificHeatUnits, UnitDirection.non_base_to_base);
                    if (Species.SpecificHeat < 0f) return "Specific Heat must be greater than or equal to zero.";
                    break;
                case "MolecularDiffusionString":
                    double md;
                    try
                    {
                        md = Convert.ToDouble(MolecularDiffusionString, System.Globalization.CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }

                    Species.MolecularDiffusion = (float)MolecularDiffusionConverter.UnitConvert(md, Species.MolecularDiffusionUnits, UnitDirection.non_base_to_base);
                    if (Species.MolecularDiffusion < 0f) return "Molecular Diffusion must be greater than or equal to zero.";
                    break;
                case "MeanDiameterString":
                    // Mean diameter, decay rate and effective density follow the molecular weight
                    // pattern, re-checking the unit type after the new value is stored.
                    oldUnits = Species.GetConcUnitType();
                    double md2;
                    try
                    {
                        md2 = Convert.ToDouble(MeanDiameterString, System.Globalization.CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }

                    Species.MeanDiameter = (float)LengthConverter.UnitConvert(md2, Species.MeanDiameterUnits, UnitDirection.non_base_to_base);
                    newUnits = Species.GetConcUnitType();
                    if (oldUnits != newUnits)
                    {
                        newUnitValue = nsElements.SpeciesUtilities.ConvertConcUnits(oldUnits, newUnits, Species.DefaultConcentrationUnits);
                        Species.DefaultConcentrationUnits = newUnitValue;
                        RefreshConcentrationUnits();
                        DefaultConcentrationUnits.MoveCurrentTo(ConcentrationUnitStrings[Species.DefaultConcentrationUnits]);
                    }
                    if (Species.MeanDiameter < 0f) return "Mean Diameter must be greater than or equal to zero.";
                    break;
                case "DecayRateString":
                    oldUnits = Species.GetConcUnitType();
                    double dr;
                    try
                    {
                        dr = Convert.ToDouble(DecayRateString, System.Globalization.CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }

                    Species.DecayRate = (float)TimeConstantConverter.UnitConvert(dr, Species.DecayRateUnits, UnitDirection.non_base_to_base);
                    newUnits = Species.GetConcUnitType();
                    if (oldUnits != newUnits)
                    {
                        newUnitValue = nsElements.SpeciesUtilities.ConvertConcUnits(oldUnits, newUnits, Species.DefaultConcentrationUnits);
                        Species.DefaultConcentrationUnits = newUnitValue;
                        RefreshConcentrationUnits();
                        DefaultConcentrationUnits.MoveCurrentTo(ConcentrationUnitStrings[Species.DefaultConcentrationUnits]);
                    }
                    if (Species.DecayRate < 0f) return "Decay Rate must be greater than or equal to zero.";
                    break;
                case "EffectiveDensityString":
                    oldUnits = Species.GetConcUnitType();
                    double ed;
                    try
                    {
                        ed = Convert.ToDouble(EffectiveDensityString, System.Globalization.CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }

                    Species.EffectiveDensity = (float)DensityConverter.UnitConvert(ed, Species.EffectiveDensityUnits, UnitDirection.non_base_to_base);
                    newUnits = Species.GetConcUnitType();
                    if (oldUnits != newUnits)
                    {
                        newUnitValue = nsElements.SpeciesUtilities.ConvertConcUnits(oldUnits, newUnits, Species.DefaultConcentrationUnits);
                        Species.DefaultConcentrationUnits = newUnitValue;
                        RefreshConcentrationUnits();
                        DefaultConcentrationUnits.MoveCurrentTo(ConcentrationUnitStrings[Species.DefaultConcentrationUnits]);
                    }
                    
                    if (Species.EffectiveDensity < 0f) return "Effective Density must be greater than or equal to zero.";
                    break;
                // Default concentration is converted with the currently selected unit and never
                // changes the unit type.
                case "DefaultConcentrationString":
                    double ed2;
                    try
                    {
                        ed2 = Convert.ToDouble(DefaultConcentrationString, System.Globalization.CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }

                    // A negative unit index means no unit is selected, so the text is accepted
                    // without being stored.
                    if (Species.DefaultConcentrationUnits < 0) return null;
                    ConcentrationConverter.SpeciesForConversion = Species;
                    Species.DefaultConcentration = (float)ConcentrationConverter.UnitConvert(ed2, Species.DefaultConcentrationUnits, UnitDirection.non_base_to_base);
                    if (Species.DefaultConcentration < 0f) return "Default Concentration must be greater than or equal to zero.";
                    break;
            }
            return null;
        }

        /// <summary>
        /// Clears and refills ConcentrationUnitStrings in place, keeping the collection instance
        /// UnitViewSource already wraps, with the names for the species' current concentration unit
        /// type. Callers reselect the unit afterwards because the cleared list no longer holds the
        /// previous current item.
        /// </summary>
        private void RefreshConcentrationUnits()
        {
            UnitStrings strings= new UnitStrings();
            ConcentrationUnitStrings.Clear();
            switch (Species.GetConcUnitType())
            {
                case UnitTypes.Concentration_M:
                    foreach (string unit in strings.ConcentrationM) ConcentrationUnitStrings.Add(unit);
                    break;
                case UnitTypes.Concentration_MD:
                    foreach (string unit in strings.ConcentrationMD) ConcentrationUnitStrings.Add(unit);
                    break;
                case UnitTypes.Concentration_MP:
                    foreach (string unit in strings.ConcentrationMP) ConcentrationUnitStrings.Add(unit);
                    break;
                case UnitTypes.Concentration_N:
                    foreach (string unit in strings.ConcentrationN) ConcentrationUnitStrings.Add(unit);
                    break;
                case UnitTypes.Concentration_P:
                    foreach (string unit in strings.ConcentrationP) ConcentrationUnitStrings.Add(unit);
                    break;
                // Concentration_MDP and any other unit type fall through to the combined list.
                default:
                    foreach (string unit in strings.ConcentrationMDP) ConcentrationUnitStrings.Add(unit);
                    break;
            }
        }

    }
}
