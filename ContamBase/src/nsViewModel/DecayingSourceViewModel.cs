/*
 * Exposes a decaying source to a view as display strings in the user's chosen units. Base values
 * are converted out when the view model is built or a unit changes, and typed text is converted
 * back into the source during validation. The species selector works by index into a name list
 * built once from the species collection, and setting that index replaces the source's Species.
 */
using System;
using System.Collections.ObjectModel;
using System.Collections.Generic;
using System.Globalization;
using ContamBase.nsUnits;
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;

namespace ContamBase.nsViewModel
{
    /// <summary>
    /// The full name is DecayingSourceViewModel.
    /// </summary>
    public class DecayingSourceViewModel : BaseElementViewModel
    {
        private ObservableCollection<ISpecies> SpeciesList;
        private List<string> speciesNameList;
        private Decaying_Source css;
        private string decayConstantString;
        private string initialEmissionRateString;
        public DecayingSourceViewModel(Decaying_Source Source, ObservableCollection<IBaseElement> SourceList, ObservableCollection<ISpecies> SpeciesList)
            : base(Source, SourceList)
        {
            if (Source == null)
                throw new ArgumentException("Source argument cannot be null.");
            css = (Decaying_Source)Source;

            this.SpeciesList = SpeciesList;
            // SpeciesForConversion is static state. This class sets it to the source's species
            // right before every ConSSConverter call: here, in the unit setter and in validation.
            ConSSConverter.SpeciesForConversion = css.Species;

            this.InitialEmissionRateString = NumberFormater.Format(ConSSConverter.UnitConvert((double)Source.InitialEmissionRate, Source.u_ier, UnitDirection.base_to_non_base));
            this.DecayConstantString = NumberFormater.Format(TimeConstantConverter.UnitConvert((double)Source.DecayConstant, Source.u_dc, UnitDirection.base_to_non_base));
            this.speciesNameList = new List<string>();
            foreach (Species s in SpeciesList)
            {
                this.speciesNameList.Add(s.Name);
            }
        }

        public List<string> SpeciesNameList { get { return this.speciesNameList; } }

        public int SpeciesIndex
        {
            // List.IndexOf returns -1 when the current species name is not in the list built at
            // construction.
            get { return this.speciesNameList.IndexOf(this.css.Species.Name); }
            // Setting takes the species at that position in SpeciesList; an index outside the
            // collection throws.
            set { this.css.Species = this.SpeciesList[value]; }
        }

        public Decaying_Source Source
        {
            get { return css; }
        }
        public string SpeciesName
        {
            get { return css.Species.Name; }
        }
        public string DecayConstantString
        {
            get { return this.decayConstantString; }
            // The setter only stores the text and raises change notification. The source's
            // DecayConstant is updated when ValidateProperty parses this string.
            set
            {
                this.decayConstantString = value;
                this.OnPropertyChanged("DecayConstantString");
            }
        }
        public Int16 DecayConstantUnits
        {
            get { return this.Source.u_dc; }
            set
            {
                this.Source.u_dc = value;
                this.OnPropertyChanged("DecayConstantUnits");
                // After the unit index changes, the stored base value is reformatted in the new
                // unit, so the displayed number changes while the model value stays the same.
                this.DecayConstantString = NumberFormater.Format(TimeConstantConverter.UnitConvert((double)this.Source.DecayConstant, this.Source.u_dc, UnitDirection.base_to_non_base));
            }
        }
        public string InitialEmissionRateString
        {
            get { return this.initialEmissionRateString; }
            set
            {
                this.initialEmissionRateString = value;
                this.OnPropertyChanged("InitialEmissionRateString");
            }
        }
        public Int16 InitialEmissionRateUnits
        {
            get { return this.Source.u_ier; }
            set
            {
                this.Source.u_ier = value;
                this.OnPropertyChanged("InitialEmissionRateUnits");
                ConSSConverter.SpeciesForConversion = this.css.Species;
                this.InitialEmissionRateString = NumberFormater.Format(ConSSConverter.UnitConvert((double)this.Source.InitialEmissionRate, this.Source.u_ier, UnitDirection.base_to_non_base));
            }
        }

        /// <summary>
        /// Returns an error message, or null when the property is valid. Base validation runs first
        /// and its message takes precedence.
        /// </summary>
        protected override string ValidateProperty(string PropertyName)
        {
            string result = base.ValidateProperty(PropertyName);
            if (result != null)
                return result;// exit if we already have some override
            double TestDouble;
            switch (PropertyName)
            {
                case "InitialEmissionRateString":
                    // Text is parsed with the invariant culture, so a dot is the decimal separator
                    // whatever the user's locale.
                    try { TestDouble = Convert.ToDouble(this.InitialEmissionRateString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }
                    ConSSConverter.SpeciesForConversion = this.css.Species;
                    // The parsed number is converted from the display unit to the base unit and
                    // stored in the source here. The check that follows tests the stored base
                    // value.
                    this.Source.InitialEmissionRate = (float)ConSSConverter.UnitConvert(TestDouble, this.Source.u_ier, UnitDirection.non_base_to_base);
                    if (this.Source.InitialEmissionRate < 0)
                        return "Initial Emission Rate must be greater than or equal to zero.";
                    break;
                case "DecayConstantString":
                    try { TestDouble = Convert.ToDouble(this.DecayConstantString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }
                    // Same steps as for the emission rate, but using TimeConstantConverter and
                    // with no species set beforehand.
                    this.Source.DecayConstant = (float)TimeConstantConverter.UnitConvert(TestDouble, this.Source.u_dc, UnitDirection.non_base_to_base);
                    if (this.Source.DecayConstant < 0)
                        return "Decay Constant must be greater than or equal to zero.";
                    break;
                default:
                    break;
            }// switch (PropertyName)
            // Null means the property is valid; this also covers property names that this class
            // does not handle.
            return null;
        }
    }//public class DecayingSourceViewModel : BaseElementViewModel
}//namespace ContamBase.nsViewModel
