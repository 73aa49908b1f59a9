/*
 * Edits a pressure driven source: its generation rate as text in the unit u_g, and its pressure
 * exponent, which has no unit. The source keeps its values in base units. The constructor and the
 * unit setter format them for display, and ValidateProperty parses the text back, converts it to
 * base units and writes it into the source. Species are chosen by index into a name list that
 * follows the order of SpeciesList.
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
    /// View model for a pressure driven source: the generation rate is converted with the
    /// source/sink converter of its species; the pressure exponent has no unit.
    /// </summary>
    public class PressureDrivenSourceViewModel : BaseElementViewModel
    {
        private ObservableCollection<ISpecies> SpeciesList;
        /// <summary>
        /// Filled once in the constructor in the order of SpeciesList, which SpeciesIndex relies on
        /// when it maps an index back to a species.
        /// </summary>
        private List<string> speciesNameList;
        private Pressure_Source css;
        private string generationRateString;
        private string pressureExponentString;

        public PressureDrivenSourceViewModel(Pressure_Source Source, ObservableCollection<IBaseElement> SourceList, ObservableCollection<ISpecies> SpeciesList)
            : base(Source, SourceList)
        {
            if (Source == null)
                throw new ArgumentException("Source argument cannot be null.");
            css = Source;

            this.SpeciesList = SpeciesList;
            // The converter's species is a static field shared by all view models, so it is reset
            // to this source's species before every conversion here and below.
            ConSSConverter.SpeciesForConversion = css.Species;

            this.GenerationRateString = NumberFormater.Format(ConSSConverter.UnitConvert(Source.GenerationRate, Source.u_g, UnitDirection.base_to_non_base));
            this.PressureExponentString = NumberFormater.Format(Source.PressureExponent);
            this.speciesNameList = new List<string>();
            foreach (Species s in SpeciesList)
            {
                this.speciesNameList.Add(s.Name);
            }
        }

        public List<string> SpeciesNameList { get { return this.speciesNameList; } }

        public int SpeciesIndex
        {
            get { return this.speciesNameList.IndexOf(this.css.Species.Name); }
            // The setter indexes SpeciesList directly, so an index outside that list throws.
            set { this.css.Species = this.SpeciesList[value]; }
        }

        public Pressure_Source Source
        {
            get { return css; }
        }
        public string SpeciesName
        {
            get { return css.Species.Name; }
        }
        public string GenerationRateString
        {
            get { return this.generationRateString; }
            set
            {
                this.generationRateString = value;
                this.OnPropertyChanged("GenerationRateString");
            }
        }
        public Int16 GenerationRateUnits
        {
            get { return this.Source.u_g; }
            set
            {
                this.Source.u_g = value;
                this.OnPropertyChanged("GenerationRateUnits");
                ConSSConverter.SpeciesForConversion = this.css.Species;
                // Converts from the stored base value, so switching units keeps the same quantity
                // and replaces any text not yet validated.
                this.GenerationRateString = NumberFormater.Format(ConSSConverter.UnitConvert(this.Source.GenerationRate, this.Source.u_g, UnitDirection.base_to_non_base));
            }
        }
        public string PressureExponentString
        {
            get { return this.pressureExponentString; }
            set
            {
                this.pressureExponentString = value;
                this.OnPropertyChanged("PressureExponentString");
            }
        }

        /// <summary>
        /// Validation also writes the parsed value, converted to base units, into Source.
        /// </summary>
        protected override string ValidateProperty(string PropertyName)
        {
            // Name errors come from the base; for any other property it returns null and the
            // switch runs.
            string result = base.ValidateProperty(PropertyName);
            if (result != null)
                return result;
            double TestDouble;
            switch (PropertyName)
            {
                case "GenerationRateString":
                    // Parsed in the invariant culture to match the display formatting; a malformed
                    // string yields the message below, while a null string parses as 0.
                    try { TestDouble = Convert.ToDouble(this.GenerationRateString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }
                    ConSSConverter.SpeciesForConversion = this.css.Species;
                    // The number is read as being in unit u_g and stored in base units before it
                    // is checked for sign.
                    this.Source.GenerationRate = (float)ConSSConverter.UnitConvert(TestDouble, this.Source.u_g, UnitDirection.non_base_to_base);
                    if (this.Source.GenerationRate < 0)
                        return "Generation Rate must be greater than or equal to zero.";
                    break;
                case "PressureExponentString":
                    try { TestDouble = Convert.ToDouble(this.PressureExponentString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }
                    // No unit conversion applies, so the exponent is stored exactly as parsed.
                    this.Source.PressureExponent = (float)TestDouble;
                    if (this.Source.PressureExponent < 0)
                        return "Pressure Exponent must be greater than or equal to zero.";
                    break;
            }
            return null;
        }
    }
}
