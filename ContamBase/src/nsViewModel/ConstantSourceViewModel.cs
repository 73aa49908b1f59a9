/*
 * Backs an editing form for a constant source with a generation rate and a removal rate. Each is
 * kept on the source in base units and shown as a string in its own unit. The two use different
 * converters, ConSSConverter and DepFlowConverter, and every conversion is preceded by setting
 * that converter's SpeciesForConversion to this source's species. The constructor fills the
 * display strings, unit setters reformat them from the stored values, and ValidateProperty parses
 * edited strings back into base units on the source.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Globalization;

using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsExtensionMethods;
using ContamBase.nsUnits;

namespace ContamBase.nsViewModel
{
	public class ConstantSourceViewModel : BaseElementViewModel
	{
		#region Private Members
		ObservableCollection<ISpecies> SpeciesList;

		private List<string> speciesNameList;

		Constant_Source css;

		string removalRateString;
		string generationRateString;

		#endregion

		public ConstantSourceViewModel(Constant_Source Source, ObservableCollection<IBaseElement> SourceList, ObservableCollection<ISpecies> SpeciesList)
			: base(Source, SourceList)
		{
			if (Source == null)
				throw new ArgumentException("Source argument cannot be null.");

			css = Source;

			this.SpeciesList = SpeciesList;

			// Deposition Flow
			ConSSConverter.SpeciesForConversion = css.Species;
			GenerationRateString = NumberFormater.Format(ConSSConverter.UnitConvert(Source.GenerationRate, Source.GenerationRateUnits, UnitDirection.base_to_non_base));
			// SpeciesForConversion is set right before each conversion, so no result depends on
			// whatever species the converter was last given.
			DepFlowConverter.SpeciesForConversion = css.Species;
			RemovalRateString = NumberFormater.Format(DepFlowConverter.UnitConvert(Source.RemovalRate, Source.RemovalRateUnits, UnitDirection.base_to_non_base));

			speciesNameList = new List<string>();

			// The name list follows SpeciesList order; SpeciesIndex depends on that match. Any
			// entry that is not a Species makes the cast throw.
			foreach (Species loopSpecies in SpeciesList)
				speciesNameList.Add(loopSpecies.Name);

		}

		public List<string> SpeciesNameList
		{
			get { return speciesNameList; }
		}

		public int SpeciesIndex
		{
			// Gives -1 if the species name is missing; the setter indexes SpeciesList directly, so
			// a value outside its range throws.
			get { return speciesNameList.IndexOf(css.Species.Name); }

			set { css.Species = SpeciesList[value]; }
		}

		public Constant_Source Source
		{
			get { return css; }
		}

		public string SpeciesName
		{
			get { return css.Species.Name; }
		}

		public string RemovalRateString
		{
			get { return removalRateString; }
			set
			{
				removalRateString = value;
				OnPropertyChanged("RemovalRateString");
			}
		}

		public short RemovalRateUnits
		{
			get { return Source.RemovalRateUnits; }
			set
			{
				Source.RemovalRateUnits = value;
				OnPropertyChanged("RemovalRateUnits");
				// Only the display string changes here; the stored removal rate stays in base
				// units and is reformatted in the new unit.
				DepFlowConverter.SpeciesForConversion = css.Species;
				RemovalRateString = NumberFormater.Format(DepFlowConverter.UnitConvert(Source.RemovalRate, Source.RemovalRateUnits, UnitDirection.base_to_non_base)); // need to do this for some reason
			}
		}


		public string GenerationRateString
		{
			get { return generationRateString; }
			set
			{
				generationRateString = value;
				OnPropertyChanged("GenerationRateString");
			}
		}

		public short GenerationRateUnits
		{
			get { return Source.GenerationRateUnits; }
			set
			{
				// The unit code is stored first because the conversion below reads it from the
				// source.
				Source.GenerationRateUnits = value;
				OnPropertyChanged("GenerationRateUnits");
				ConSSConverter.SpeciesForConversion = css.Species;
				GenerationRateString = NumberFormater.Format(ConSSConverter.UnitConvert(Source.GenerationRate, Source.GenerationRateUnits, UnitDirection.base_to_non_base)); // need to do this for some reason
			}
		}


		#region IDataErrorInfo Members

		protected override string ValidateProperty(string PropertyName)
		{
			string BaseResult = base.ValidateProperty(PropertyName);
			if (BaseResult != null)
				return BaseResult;

			double dGenerationRate, dRemovalRate;

			switch (PropertyName)
			{
				case "GenerationRateString":
					try
					{
						// An empty string fails to parse and returns the message; a null string
						// converts to 0.
						dGenerationRate = Convert.ToDouble(GenerationRateString, CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}

					ConSSConverter.SpeciesForConversion = css.Species;
					// The rate is stored in base units before the sign check, so a rejected
					// negative rate still reaches the source.
					Source.GenerationRate = (float)ConSSConverter.UnitConvert(dGenerationRate, Source.GenerationRateUnits, UnitDirection.non_base_to_base);

					if (Source.GenerationRate < 0)
						return "Generation rate must be greater than or equal to zero.";

					break;

				case "RemovalRateString":
					try
					{
						dRemovalRate = Convert.ToDouble(RemovalRateString, CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}

					DepFlowConverter.SpeciesForConversion = css.Species;
					// This follows the same order as the generation case: DepFlowConverter gets
					// the species, the value is stored, and then its sign is checked.
					Source.RemovalRate = (float)DepFlowConverter.UnitConvert(dRemovalRate, Source.RemovalRateUnits, UnitDirection.non_base_to_base);

					if (Source.RemovalRate < 0)
						return "Removal Rate must be greater than or equal to zero.";

					break;
			}

			return null;
		}
		#endregion
	}

}
