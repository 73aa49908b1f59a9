/*
 * Edits a peak source through text fields and unit codes. The constructor formats the source's
 * stored base values into the chosen units. Each text property only keeps its text;
 * ValidateProperty parses it, converts it back to base units and writes it into the source.
 * Changing a unit code rewrites the matching text from the stored base value. The species is
 * picked by index into a name list built in the same order as SpeciesList.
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
    /// View model for a peak source: the peak emission rate is converted with the source/sink
    /// converter of its species, the time of the peak with the duration converter.
    /// </summary>
    public class PeakSourceViewModel : BaseElementViewModel
    {
        /// <summary>
        /// Kept so that SpeciesIndex can map an index of speciesNameList back to a species object.
        /// </summary>
        private ObservableCollection<ISpecies> SpeciesList;
        /// <summary>
        /// Built once in the constructor, so names added to SpeciesList later do not appear here,
        /// and the indexes line up only while that list is unchanged.
        /// </summary>
        private List<string> speciesNameList;
        private Peak_Source css;
        private string peakEmissionRateString;
        private string shapeCoefficientString;
        private string timeOfPeakString;

        public PeakSourceViewModel(Peak_Source Source, ObservableCollection<IBaseElement> SourceList, ObservableCollection<ISpecies> SpeciesList)
            : base(Source, SourceList)
        {
            if (Source == null)
                throw new ArgumentException("Source argument cannot be null.");
            css = Source;

            this.SpeciesList = SpeciesList;
            // ConSSConverter.SpeciesForConversion is static and shared by every view model, so it
            // is set to this source's species right before each conversion; another instance may
            // have left a different species there.
            ConSSConverter.SpeciesForConversion = css.Species;

            // The text shows the value in the unit chosen by u_per, while the source itself keeps
            // base units.
            this.PeakEmissionRateString = NumberFormater.Format(ConSSConverter.UnitConvert(Source.PeakEmissionRate, Source.u_per, UnitDirection.base_to_non_base));
            this.ShapeCoefficientString = NumberFormater.Format(Source.ShapeCoefficient);
            this.TimeOfPeakString = NumberFormater.Format(DurationConverter.UnitConvert(Source.TimeOfPeak, Source.u_t, UnitDirection.base_to_non_base));
            this.speciesNameList = new List<string>();
            foreach (Species s in SpeciesList)
            {
                this.speciesNameList.Add(s.Name);
            }
        }

        public List<string> SpeciesNameList { get { return this.speciesNameList; } }

        public int SpeciesIndex
        {
            // IndexOf matches by name, so this returns -1 when the current species' name is not in
            // the list.
            get { return this.speciesNameList.IndexOf(this.css.Species.Name); }
            set { this.css.Species = this.SpeciesList[value]; }
        }

        public Peak_Source Source
        {
            get { return css; }
        }
        public string SpeciesName
        {
            get { return css.Species.Name; }
        }
        public string PeakEmissionRateString
        {
            get { return this.peakEmissionRateString; }
            set
            {
                this.peakEmissionRateString = value;
                this.OnPropertyChanged("PeakEmissionRateString");
            }
        }
        public Int16 PeakEmissionRateUnits
        {
            get { return this.Source.u_per; }
            set
            {
                this.Source.u_per = value;
                this.OnPropertyChanged("PeakEmissionRateUnits");
                ConSSConverter.SpeciesForConversion = this.css.Species;
                // Reformats from the stored base value rather than from the current text, so the
                // same quantity is shown in the new unit and any unvalidated text is replaced.
                this.PeakEmissionRateString = NumberFormater.Format(ConSSConverter.UnitConvert(this.Source.PeakEmissionRate, this.Source.u_per, UnitDirection.base_to_non_base));
            }
        }
        public string ShapeCoefficientString
        {
            get { return this.shapeCoefficientString; }
            set
            {
                this.shapeCoefficientString = value;
                this.OnPropertyChanged("ShapeCoefficientString");
            }
        }
        public string TimeOfPeakString
        {
            get { return this.timeOfPeakString; }
            set
            {
                this.timeOfPeakString = value;
                this.OnPropertyChanged("TimeOfPeakString");
            }
        }
        public Int16 TimeOfPeakUnits
        {
            get { return this.Source.u_t; }
            set
            {
                this.Source.u_t = value;
                this.OnPropertyChanged("TimeOfPeakUnits");
                // For example, a stored TimeOfPeak of 3600 s shown with the duration converter's
                // code 2 (h) reads "1".
                this.TimeOfPeakString = NumberFormater.Format(DurationConverter.UnitConvert(this.Source.TimeOfPeak, this.Source.u_t, UnitDirection.base_to_non_base));
            }
        }

        /// <summary>
        /// Validation also writes the parsed value, converted to base units, into Source.
        /// </summary>
        protected override string ValidateProperty(string PropertyName)
        {
            // The base checks only Name and returns null for every other property, so for these
            // properties the switch below runs.
            string result = base.ValidateProperty(PropertyName);
            if (result != null)
                return result;
            double TestDouble;
            switch (PropertyName)
            {
                case "PeakEmissionRateString":
                    // InvariantCulture matches the display formatting; a malformed string throws
                    // and becomes the message below, while a null string parses as 0.
                    try { TestDouble = Convert.ToDouble(this.PeakEmissionRateString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }
                    ConSSConverter.SpeciesForConversion = this.css.Species;
                    // The parsed number is taken as being in unit u_per and is stored in base
                    // units before the range check.
                    this.Source.PeakEmissionRate = (float)ConSSConverter.UnitConvert(TestDouble, this.Source.u_per, UnitDirection.non_base_to_base);
                    if (this.Source.PeakEmissionRate < 0)
                        return "Peak Emission Rate must be greater than or equal to zero.";
                    break;
                case "ShapeCoefficientString":
                    try { TestDouble = Convert.ToDouble(this.ShapeCoefficientString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }
                    this.Source.ShapeCoefficient = (float)TestDouble;
                    if (this.Source.ShapeCoefficient < 0)
                        return "Shape Coefficient must be greater than or equal to zero.";
                    break;
                case "TimeOfPeakString":
                    try { TestDouble = Convert.ToDouble(this.TimeOfPeakString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }
                    this.Source.TimeOfPeak = (float)DurationConverter.UnitConvert(TestDouble, this.Source.u_t, UnitDirection.non_base_to_base);
                    // Unlike the other two values, zero is rejected here.
                    if (this.Source.TimeOfPeak <= 0)
                        return "Time of Peak must be greater than zero.";
                    break;
            }
            return null;
        }
    }
}
