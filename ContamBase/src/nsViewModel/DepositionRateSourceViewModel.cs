/*
 * Edits a deposition rate source for a form. The constructor converts the stored rate into the
 * selected display unit, formats it as text, and builds a list of species names. Changing the unit
 * redisplays the stored value in the new unit. ValidateProperty parses the text, converts it back
 * to base units and writes it into the source before checking its sign.
 */
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsUnits;
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;

namespace ContamBase.nsViewModel
{
    /// <summary>
    /// A view model for the deposition rate source
    /// </summary>
	public class DepositionRateSourceViewModel : BaseElementViewModel
	{
		private ObservableCollection<ISpecies> SpeciesList;
		private List<string> speciesNameList;
		private Deposition_Rate_Source css;

		public DepositionRateSourceViewModel(Deposition_Rate_Source Source,
											 ObservableCollection<IBaseElement> SourceList,
											 ObservableCollection<ISpecies> SpeciesList) : base(Source, SourceList)
		{

			if (Source == null)
			{
				throw new ArgumentException("Source argument cannot be null.");
			}

			css = Source;
			this.SpeciesList = SpeciesList;
			// The source keeps the rate in base units; the text shows it in the unit that u_dr
			// selects.
			this.DepositionRateString = NumberFormater.Format(TimeConstantConverter.UnitConvert(Source.DepositionRate, Source.u_dr, UnitDirection.base_to_non_base));

			speciesNameList = new List<string>();
			// foreach casts each item to Species, so an ISpecies of another class throws
			// InvalidCastException. Names are added in list order, so position i names
			// SpeciesList[i].
			foreach (Species s in SpeciesList)
			{
				speciesNameList.Add(s.Name);
			}
		}

		#region "Properties"

		#region "Species"

		public List<string> SpeciesNameList
		{
			get { return speciesNameList; }
		}

		public int SpeciesIndex
		{
			// The index is found by name, so it returns the first match, or -1 if the current
			// species' name is not in the list built at construction.
			get { return speciesNameList.IndexOf(css.Species.Name); }
			set { css.Species = SpeciesList[value]; }
		}

		public Deposition_Rate_Source Source
		{
			get { return css; }
		}

		public string SpeciesName
		{
			get { return css.Species.Name; }
		}

		#endregion

		#region Deposition Rate Get/Set Functionality

		private string depositionRateString;
		public string DepositionRateString
		{
			get { return depositionRateString; }
			set{
				depositionRateString = value;
				this.OnPropertyChanged("DepositionRateString");
				}
		}

		public short DepositionRateUnits
		{
			get { return Source.u_dr; }
			set { Source.u_dr = value;
			this.OnPropertyChanged("DepositionRateUnits");
			// Only the unit changes: the stored base value stays the same and the text is
			// rewritten, which discards any edit that has not yet been validated.
			this.DepositionRateString = NumberFormater.Format(TimeConstantConverter.UnitConvert(Source.DepositionRate, Source.u_dr, UnitDirection.base_to_non_base));
			}
		}

		#endregion

		#endregion

		/// <summary>
		/// Method will be called when reading values from the ViewModel properties as part of a read, write, or validate on the Model.
		/// </summary>
		/// <param name="PropertyName"></param>
		/// <returns></returns>
		protected override string ValidateProperty(string PropertyName)
		{
			string message = base.ValidateProperty(PropertyName);
			if(message != null)
			{
				return message;
			}
			double value;
			switch(PropertyName)
			{
				case "DepositionRateString":
					try
					{
						// Parsing uses the invariant culture, so "1,5" is read with a thousands
						// separator as 15. Empty text throws and gives the message, while null
						// text converts to 0.
						value = Convert.ToDouble(this.DepositionRateString, System.Globalization.CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}
					// The value is written to the source before the sign check, so a negative
					// entry is stored even though the error message is returned.
					Source.DepositionRate = (float)TimeConstantConverter.UnitConvert(value, this.Source.u_dr, UnitDirection.non_base_to_base);
					if(Source.DepositionRate < 0)
					{
						return "Deposition Rate must be greater than or equal to zero.";
					}
					break;
			}

			return null;
		}
	}
}
