/*
 * Presents one deposition velocity / resuspension source for editing. Four values are shown as
 * text in user-selected units, while the source keeps them in base units. The constructor formats
 * each base value through SpeedConverter, AreaConverter or TimeConstantConverter and builds a
 * species name list. The unit setters store a new unit index and reformat the text.
 * ValidateProperty parses edited text, converts it back to base units and writes it to the source.
 * Species selection maps a name position to an entry of the species collection given at
 * construction.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Globalization;
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsUnits;

namespace ContamBase.nsViewModel
{
    /// <summary>
    /// This defines the view model for a single deposition velocity / resuspension source element.
    /// </summary>
    public class DepositionResuspensionSourceViewModel : BaseElementViewModel
    {
        /// <summary>
        /// SpeciesIndex relies on this list keeping the same order as speciesNameList, so that one
        /// position means the same species in both.
        /// </summary>
        private ObservableCollection<ISpecies> SpeciesList;
        private List<string> speciesNameList;
        /// <summary>
        /// This is the wrapped source. The Source property, the unit properties and validation all
        /// read and write this same object.
        /// </summary>
        private Deposition_Velocity_Resuspension_Source css;
        /// <summary>
        /// The four display strings hold values in the currently selected units, while the matching
        /// fields on the source stay in base units.
        /// </summary>
        private string depositionSurfaceAreaString;
        private string depositionVelocityString;
        private string resuspensionRateString;
        private string resuspensionSurfaceAreaString;

        #region Constructor

        public DepositionResuspensionSourceViewModel(Deposition_Velocity_Resuspension_Source Source,
            ObservableCollection<IBaseElement> SourceList, ObservableCollection<ISpecies> SpeciesList)
            :
                base(Source, SourceList)
        {
            // Check the src object.
            if (Source == null)
            {
                // This check runs after the base constructor has already received Source.
                throw new System.ArgumentException("Source argument cannot be null.");
            }

            css = Source;

            this.SpeciesList = SpeciesList;

            // set the strings to show in the view model in the display units.
            DepositionVelocityString = NumberFormater.Format(SpeedConverter.UnitConvert(Source.dV, Source.u_V,
                UnitDirection.base_to_non_base));
            // Each value is converted out of base units using the unit index already stored on the
            // source.
            DepositionSurfaceAreaString = NumberFormater.Format(AreaConverter.UnitConvert(Source.dA, Source.u_dA,
                UnitDirection.base_to_non_base));
            ResuspensionRateString = NumberFormater.Format(TimeConstantConverter.UnitConvert(Source.R, Source.u_R,
                UnitDirection.base_to_non_base));
            ResuspensionSurfaceAreaString = NumberFormater.Format(AreaConverter.UnitConvert(Source.rA, Source.u_rA,
                UnitDirection.base_to_non_base));

            speciesNameList = new List<string>();
            // Each entry is cast to Species, so an ISpecies of any other type throws here. The
            // name list is built once and does not follow later changes to SpeciesList.
            foreach (Species s in SpeciesList)
            {
                speciesNameList.Add(s.Name);
            }
        }
        #endregion // Constructor

        public List<string> SpeciesNameList
        {
            get { return speciesNameList; }
        }

        public int SpeciesIndex
        {
            // This returns -1 when the current species' name is not in the list, and the first
            // match when names repeat.
            get { return speciesNameList.IndexOf(css.Species.Name); }
            // An index outside SpeciesList throws ArgumentOutOfRangeException; the name list is
            // not consulted.
            set { css.Species = SpeciesList[value]; }
        }

        public Deposition_Velocity_Resuspension_Source Source
        {
            get { return css; }
        }

        public string SpeciesName
        {
            get { return css.Species.Name; }
        }

        public string DepositionSurfaceAreaString
        {
            get { return depositionSurfaceAreaString; }
            set
            {
                depositionSurfaceAreaString = value;
                OnPropertyChanged("DepositionSurfaceAreaString");
            }
        }
        /// <summary>
        /// The unit properties are here because the views use different units to display values.
        /// When the user changes the units in the view, the property stores the new units
        /// and refreshes the display field accordingly.
        /// </summary>
        public short DepositionSurfaceAreaUnits
        {
            get { return Source.u_dA; }
            set
            {
                // Only the unit index changes. Source.dA stays in base units and the text is
                // re-derived from it, so switching units changes what is shown but not the stored
                // value.
                Source.u_dA = value;
                OnPropertyChanged("DepositionSurfaceAreaUnits");
                DepositionSurfaceAreaString = NumberFormater.Format(AreaConverter.UnitConvert(Source.dA, Source.u_dA,
                UnitDirection.base_to_non_base));
            }
        }
        public string DepositionVelocityString
        {
            get { return depositionVelocityString; }
            set
            {
                depositionVelocityString = value;
                OnPropertyChanged("DepositionVelocityString");
            }
        }
        public short DepositionVelocityUnits
        {
            get { return Source.u_V; }
            set
            {
                Source.u_V = value;
                OnPropertyChanged("DepositionVelocityUnits");
                DepositionVelocityString = NumberFormater.Format(SpeedConverter.UnitConvert(Source.dV, Source.u_V,
                UnitDirection.base_to_non_base));
            }
        }

        public string ResuspensionRateString
        {
            get { return resuspensionRateString; }
            set
            {
                resuspensionRateString = value;
                OnPropertyChanged("ResuspensionRateString");
            }
        }
        public short ResuspensionRateUnits
        {
            get { return Source.u_R; }
            set
            {
                Source.u_R = value;
                OnPropertyChanged("ResuspensionRateUnits");
                // This follows the same order as the other unit setters: store the index, notify,
                // then reformat R in the new units.
                ResuspensionRateString = NumberFormater.Format(TimeConstantConverter.UnitConvert(Source.R, Source.u_R,
                UnitDirection.base_to_non_base));
            }
        }

        public string ResuspensionSurfaceAreaString
        {
            get { return resuspensionSurfaceAreaString; }
            set
            {
                resuspensionSurfaceAreaString = value;
                OnPropertyChanged("ResuspensionSurfaceAreaString");
            }
        }
        public short ResuspensionSurfaceAreaUnits
        {
            get { return Source.u_rA; }
            set
            {
                Source.u_rA = value;
                OnPropertyChanged("ResuspensionSurfaceAreaUnits");
                ResuspensionSurfaceAreaString = NumberFormater.Format(AreaConverter.UnitConvert(Source.rA, Source.u_rA,
                UnitDirection.base_to_non_base));
            }
        }

        #region Validation

        // Validation of the view model properties is performed here
        protected override string ValidateProperty(string PropertyName)
        {
            string rtn;
            // Base validation runs first and its error wins, so the checks below apply only once
            // the base accepts the property.
            rtn = base.ValidateProperty(PropertyName);

            // A non-null result is an error from the base class.
            if (rtn != null)
            {
                return rtn;
            }

            // If we are still here, test the other fields
            switch (PropertyName)
            {
                case "DepositionVelocityString":
                    double dv;
                    try
                    {
                        // Parsing uses the invariant culture, so a period is the decimal separator
                        // whatever the user's locale. Non-numeric or empty text goes to the catch,
                        // while a null string converts to 0.
                        dv = Convert.ToDouble(DepositionVelocityString, CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }
                    // The converted base value is written to Source before the sign check, so a
                    // negative entry is held on Source while the error message is returned.
                    Source.dV = (float)SpeedConverter.UnitConvert(dv, Source.u_V,
                        UnitDirection.non_base_to_base);
                    if (Source.dV < 0)
                    {
                        return "Deposition Velocity must be greater than or equal to zero.";
                    }
                    break;

                case "DepositionSurfaceAreaString":
                    double da;
                    try
                    {
                        da = Convert.ToDouble(DepositionSurfaceAreaString, CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }
                    Source.dA = (float)AreaConverter.UnitConvert(da, Source.u_dA,
                        UnitDirection.non_base_to_base);
                    if (Source.dA < 0)
                    {
                        return "Deposition Surface Area must be greater than or equal to zero.";
                    }
                    break;

                // The same parse, convert, store and check order applies to the resuspension rate,
                // using TimeConstantConverter and u_R.
                case "ResuspensionRateString":
                    double Rr;
                    try
                    {
                        Rr = Convert.ToDouble(ResuspensionRateString, CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }
                    Source.R = (float)TimeConstantConverter.UnitConvert(Rr, Source.u_R,
                        UnitDirection.non_base_to_base);
                    if (Source.R < 0)
                    {
                        return "Resuspension Rate must be greater than or equal to zero.";
                    }
                    break;

                case "ResuspensionSurfaceAreaString":
                    double Ra;
                    try
                    {
                        Ra = Convert.ToDouble(ResuspensionSurfaceAreaString, CultureInfo.InvariantCulture);
                    }
                    catch
                    {
                        return "The value given is not a valid number.";
                    }
                    Source.rA = (float)AreaConverter.UnitConvert(Ra, Source.u_rA,
                        UnitDirection.non_base_to_base);
                    if (Source.rA < 0)
                    {
                        return "Resuspension Surface Area must be greater than or equal to zero.";
                    }
                    break;
            } // PropertyName switch

            // Null means valid, including for property names this switch does not handle.
            return null;
        }

        #endregion // Validation
    }
}
