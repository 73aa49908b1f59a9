/*
 * Exposes a Boundary_Layer_Source for editing. Each numeric property is shown as a string
 * converted from base units into the source's chosen display unit. A unit setter stores the new
 * unit code and then rebuilds the string from the base value. When ValidateProperty runs for a
 * string property, it parses the text with invariant culture, converts it back to base units and
 * writes it to the source before rejecting negatives. The species choice is offered as a name list
 * that is built once, in the order of the species collection.
 */
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsUnits;
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Globalization;

namespace ContamBase.nsViewModel
{

    public class BLDSourceViewModel : BaseElementViewModel
    {
        private ObservableCollection<ISpecies> SpeciesList;
        private List<string> speciesNameList;
        /// <summary>
        /// The same source object is held by the base class and edited directly, so changes here
        /// show on the source at once.
        /// </summary>
        private Boundary_Layer_Source css;

        private string filmDensityOfAirString;
        private string filmTransferCoefficientString;
        private string partitionCoefficientString;
        private string surfaceMassString;

        public BLDSourceViewModel(Boundary_Layer_Source Source, 
            ObservableCollection<IBaseElement> SourceList, 
            ObservableCollection<ISpecies> SpeciesList)
            : base(Source, SourceList)
        {
            // A null source is rejected before any property is read from it.
            if (Source == null)
            {
                throw new ArgumentException("Source argument cannot be null.");
            }

            this.css = Source;
            this.SpeciesList = SpeciesList;
            
            this.FilmTransferCoefficientString = NumberFormater.Format(SpeedConverter.UnitConvert(Source.AverageFilmMassTransferCoefficient, Source.U_afmtc, UnitDirection.base_to_non_base));
            this.FilmDensityOfAirString = NumberFormater.Format(DensityConverter.UnitConvert(Source.FilmDensityOfAir, Source.U_fdoa, UnitDirection.base_to_non_base));
            this.SurfaceMassString = NumberFormater.Format(MassConverter.UnitConvert(Source.AdsorbentMassUnitArea, Source.U_amua, UnitDirection.base_to_non_base));
            this.PartitionCoefficientString = NumberFormater.Format(Source.Partition_Coefficient);


            speciesNameList = new List<string>();
            // Each item is cast to Species, so an ISpecies of another type throws
            // InvalidCastException. Names added to SpeciesList after construction are not
            // reflected in this list.
            foreach (Species item in SpeciesList)
            {
                speciesNameList.Add(item.Name);
            }
        }

        public List<string> SpeciesNameList
        {
            get { return speciesNameList; }
        }

        public int SpeciesIndex
        {
            get
            {
                // This returns -1 when the current species' name is not in the list built at
                // construction.
                return speciesNameList.IndexOf(css.Species.Name);
            }
            set
            {
                // The index is applied to the live SpeciesList, not the name list. An index out of
                // range throws, and no property change is raised.
                css.Species = SpeciesList[value];
            }
        }

        public Boundary_Layer_Source Source
        {
            get
            {
                return css;
            }
        }

        public string SpeciesName
        {
            get
            {
                return css.Species.Name;
            }
        }

        public string FilmDensityOfAirString
        {
            get
            {
                return filmDensityOfAirString;
            }
            set
            {
                filmDensityOfAirString = value;
                this.OnPropertyChanged("FilmDensityOfAirString");
            }
        }
        public short FilmDensityOfAirUnits
        {
            get
            {
                return Source.U_fdoa;
            }
            set
            {
                // The unit code must be stored before the string is rebuilt, so that the base
                // value is converted into the new unit rather than the old one.
                Source.U_fdoa = value;
                this.OnPropertyChanged("FilmDensityOfAirUnits");
                this.FilmDensityOfAirString = NumberFormater.Format(DensityConverter.UnitConvert(Source.FilmDensityOfAir, Source.U_fdoa, UnitDirection.base_to_non_base));
            }
        }

        public string FilmTransferCoefficientString
        {
            get
            {
                return filmTransferCoefficientString;
            }
            set {
                filmTransferCoefficientString = value;
                this.OnPropertyChanged("FilmTransferCoefficientString");
                
            }
        }
        public short FilmTransferCoefficientUnits
        {
            get
            {
                return Source.U_afmtc;
            }
            set
            {
                Source.U_afmtc = value;
                this.OnPropertyChanged("FilmTransferCoefficientUnits");
                // Changing units only reformats the stored base value; text typed earlier but not
                // yet validated is replaced.
                this.FilmTransferCoefficientString = NumberFormater.Format(SpeedConverter.UnitConvert(Source.AverageFilmMassTransferCoefficient, Source.U_afmtc, UnitDirection.base_to_non_base));
            }
        }

        protected override string ValidateProperty(string PropertyName)
        {
            //check if the unit type is valid
            string baseVal = base.ValidateProperty(PropertyName);
            // When the base check reports an error, the source is left untouched and that message
            // is returned.
            if (baseVal != null)
            {
                return baseVal;
            }

            double dflmtc;
            double dfldoa;
            double dpartC;
            double darea;
            switch (PropertyName)
            {
                case "FilmTransferCoefficientString":
                    // Invariant culture means a comma decimal separator is not read as a decimal
                    // point.
                    try { dflmtc = Convert.ToDouble(this.FilmTransferCoefficientString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }
                    
                    // The converted value is written to the source before the sign check, so a
                    // negative entry is stored along with the error message.
                    Source.AverageFilmMassTransferCoefficient = (float)SpeedConverter.UnitConvert(dflmtc, Source.U_afmtc, UnitDirection.non_base_to_base);

                    if (Source.AverageFilmMassTransferCoefficient < 0) { return "Film Transfer Coefficient must be greater than or equal to zero."; }
                    break;

                case "FilmDensityOfAirString":
                    try { dfldoa = Convert.ToDouble(this.FilmDensityOfAirString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }

                    Source.FilmDensityOfAir = (float)DensityConverter.UnitConvert(dfldoa, Source.U_fdoa, UnitDirection.non_base_to_base);

                    if (Source.FilmDensityOfAir < 0) { return "Film Density of Air must be greater than or equal to zero."; }
                    break;

                case "PartitionCoefficientString":
                    try { dpartC = Convert.ToDouble(this.PartitionCoefficientString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }

                    // The partition coefficient has no unit, so the parsed number is stored as is.
                    Source.Partition_Coefficient = (float)dpartC;

                    if (Source.Partition_Coefficient < 0) { return "Partition_Coefficient must be greater than or equal to zero."; }
                    break;

                case "SurfaceMassString":
                    try { darea = Convert.ToDouble(this.SurfaceMassString, CultureInfo.InvariantCulture); }
                    catch { return "The value given is not a valid number."; }

                    // The surface mass is converted from its display unit back to base units using
                    // U_amua.
                    Source.AdsorbentMassUnitArea = (float)MassConverter.UnitConvert(darea, Source.U_amua, UnitDirection.non_base_to_base);

                    if (Source.AdsorbentMassUnitArea < 0) { return "Surface Mass must be greater than or equal to zero."; }
                    break;

                // Property names not listed here pass validation.
                default:
                    break;
            }

            return null;
        }

        public string PartitionCoefficientString
        {
            get
            {
                return partitionCoefficientString;
            }
            set
            {
                partitionCoefficientString = value;
                this.OnPropertyChanged("PartitionCoefficientString");
                
            }
        }
        
        public string SurfaceMassString
        {
            get
            {
                return surfaceMassString;
            }
            set
            {
                surfaceMassString = value;
                this.OnPropertyChanged("SurfaceMassString");
                
            }
        }
        public short SurfaceMassUnits
        {
            get
            {
                return Source.U_amua;
            }
            set
            {
                Source.U_amua = value;
                this.OnPropertyChanged("SurfaceMassUnits");
                // As with the other unit setters, the unit code is stored first so the string
                // shows the base value in the new unit.
                this.SurfaceMassString = NumberFormater.Format(MassConverter.UnitConvert(Source.AdsorbentMassUnitArea, Source.U_amua, UnitDirection.base_to_non_base));
            }
        }
    }

}
