/*
 * Backs an editing form for a cutoff-concentration source, whose list of concentration units
 * depends on the species' concentration unit type. The unit strings live in an
 * ObservableCollection exposed through a CollectionViewSource view. The position of the view's
 * current item is the source's unit code u_c, so selecting a unit updates u_c and reformats the
 * cutoff value. Changing species may change the unit type; in that case u_c is mapped, the list
 * rebuilt and the selection moved. Generation rate and cutoff concentration are shown as strings
 * and written back in base units by ValidateProperty.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Globalization;
using System.Windows.Data;

using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsUnits;

namespace ContamBase.nsViewModel
{
	public class CutoffConcentrationSourceViewModel : BaseElementViewModel
	{
		#region Private Members
		ObservableCollection<ISpecies> SpeciesList;

		private List<string> speciesNameList;

		Cutoff_Source css;

		/// <summary>
		/// Wraps ConcentrationUnitStrings to supply the current-item tracking that serves as the
		/// unit selection.
		/// </summary>
		CollectionViewSource UnitViewSource;

		ICollectionView cutoffConcentrationUnits;
		ObservableCollection<string> concentrationUnitStrings;

		string cutoffConcentrationString;
		string generationRateString;

		#endregion

		public CutoffConcentrationSourceViewModel(Cutoff_Source Source, ObservableCollection<IBaseElement> SourceList, ObservableCollection<ISpecies> SpeciesList)
			: base(Source, SourceList)
		{
			if (Source == null)
				throw new ArgumentException("Source argument cannot be null.");

			UnitViewSource = new CollectionViewSource();

			css = Source;

			ConcentrationUnitStrings = new ObservableCollection<string>();

			// The list must be filled before MoveCurrentTo below indexes it by u_c; a u_c past the
			// end of the list throws ArgumentOutOfRangeException.
			RefreshConcentrationUnits();

			UnitViewSource.Source = ConcentrationUnitStrings;
			CutoffConcentrationUnits = UnitViewSource.View;

			// Removing before adding keeps the handler from being attached twice to the same view.
			CutoffConcentrationUnits.CurrentChanged -= new EventHandler(View_CurrentChanged);
			CutoffConcentrationUnits.CurrentChanged += new EventHandler(View_CurrentChanged);
			// If this changes the current item, View_CurrentChanged runs and formats the cutoff
			// string; the string is formatted again below either way.
			CutoffConcentrationUnits.MoveCurrentTo(ConcentrationUnitStrings[(int)css.u_c]);

			this.SpeciesList = SpeciesList;

			// Concentration
			ConSSConverter.SpeciesForConversion = css.Species;
			GenerationRateString = NumberFormater.Format(ConSSConverter.UnitConvert(Source.GenerationRate, Source.u_g, UnitDirection.base_to_non_base));
			ConcentrationConverter.SpeciesForConversion = css.Species;
			// Each converter receives the species immediately before its own conversion, since the
			// two values use different converters.
			CutoffConcentrationString = NumberFormater.Format(ConcentrationConverter.UnitConvert(Source.CutoffConcentration, Source.u_c, UnitDirection.base_to_non_base));


			speciesNameList = new List<string>();

			// SpeciesIndex relies on this list following SpeciesList order; any entry that is not
			// a Species makes the cast throw.
			foreach (Species loopSpecies in SpeciesList)
				speciesNameList.Add(loopSpecies.Name);

		}

		public List<string> SpeciesNameList
		{
			get { return speciesNameList; }
		}

		public int SpeciesIndex
		{
			// Gives -1 if the current species' name is missing from the list.
			get { return speciesNameList.IndexOf(css.Species.Name); }

			// When the concentration unit type changes, the unit is mapped to the new type and
			// the unit list is rebuilt, as for a species; the displayed values are then
			// reformatted for the new species.
			set
			{
				UnitTypes oldUnitType = css.Species.GetConcUnitType();
				css.Species = SpeciesList[value];
				if (css.Species.GetConcUnitType() != oldUnitType)
				{
					css.u_c = SpeciesUtilities.ConvertConcUnits(oldUnitType, css.Species.GetConcUnitType(), css.u_c);
					RefreshConcentrationUnits();
					CutoffConcentrationUnits.MoveCurrentTo(ConcentrationUnitStrings[css.u_c]);
				}

				// Both strings are reformatted even when the unit type is unchanged, since each
				// conversion now uses the new species.
				ConSSConverter.SpeciesForConversion = css.Species;
				GenerationRateString = NumberFormater.Format(ConSSConverter.UnitConvert(css.GenerationRate, css.u_g, UnitDirection.base_to_non_base));
				ConcentrationConverter.SpeciesForConversion = css.Species;
				CutoffConcentrationString = NumberFormater.Format(ConcentrationConverter.UnitConvert(css.CutoffConcentration, css.u_c, UnitDirection.base_to_non_base));
			}
		}

		public Cutoff_Source Source
		{
			get { return css; }
			
		}

		public string SpeciesName
		{
			get { return css.Species.Name; }
			
		}

		public ICollectionView CutoffConcentrationUnits
		{
			get { return cutoffConcentrationUnits; }
			set
			{
				cutoffConcentrationUnits = value;
				OnPropertyChanged("CutoffConcentrationUnits");
			}
		}

		private void View_CurrentChanged(object sender, EventArgs e)
		{
			// IndexOf yields -1 when the current item is null or absent, and the guard then leaves
			// u_c unchanged. If unit strings were duplicated, the first match would win.
			short newU_c = (short)ConcentrationUnitStrings.IndexOf((string)CutoffConcentrationUnits.CurrentItem);
			if (newU_c >= 0)
			{
				// The stored cutoff value stays in base units; only its display string changes to
				// the new unit.
				css.u_c = newU_c;

				ConcentrationConverter.SpeciesForConversion = css.Species;
				CutoffConcentrationString = NumberFormater.Format(ConcentrationConverter.UnitConvert(css.CutoffConcentration, css.u_c, UnitDirection.base_to_non_base));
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

		public string CutoffConcentrationString
		{
			get { return cutoffConcentrationString; }
			set
			{
				cutoffConcentrationString = value;
				OnPropertyChanged("CutoffConcentrationString");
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
			get { return Source.u_g; }
			set
			{
				Source.u_g = value;
				OnPropertyChanged("GenerationRateUnits");
				ConSSConverter.SpeciesForConversion = css.Species;
				// Reformatting from the stored base value converts the displayed rate to the new
				// unit instead of reinterpreting the typed number.
				GenerationRateString = NumberFormater.Format(ConSSConverter.UnitConvert(Source.GenerationRate, Source.u_g, UnitDirection.base_to_non_base)); // need to do this for some reason
			}
		}

		#region IDataErrorInfo Members

		protected override string ValidateProperty(string PropertyName)
		{
			string BaseResult = base.ValidateProperty(PropertyName);
			if (BaseResult != null)
				return BaseResult;

			double dGenerationRate, dCutoffConcentration;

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
					// negative rate remains on the source.
					Source.GenerationRate = (float)ConSSConverter.UnitConvert(dGenerationRate, Source.u_g, UnitDirection.non_base_to_base);

					if (Source.GenerationRate < 0)
						return "Generation rate must be greater than or equal to zero.";

					break;

				case "CutoffConcentrationString":
					try
					{
						dCutoffConcentration = Convert.ToDouble(CutoffConcentrationString, CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}

					ConcentrationConverter.SpeciesForConversion = css.Species;
					// The conversion uses the unit code u_c currently selected in the unit view,
					// and the value is stored before its sign is checked.
					Source.CutoffConcentration = (float)ConcentrationConverter.UnitConvert(dCutoffConcentration, Source.u_c, UnitDirection.non_base_to_base);

					if (Source.CutoffConcentration < 0)
						return "Cutoff Concentration must be greater than or equal to zero.";

					break;

			}

			return null;
		}
		#endregion

		private void RefreshConcentrationUnits()
		{
			// refresh concentration units
			UnitStrings unit = new UnitStrings();

			// Clearing the bound collection updates the view, which can move its current item and
			// trigger View_CurrentChanged.
			ConcentrationUnitStrings.Clear();
			UnitTypes cutoffUnit = css.Species.GetConcUnitType();
			// List positions are the unit codes stored in u_c, so the list must match the species'
			// unit type for u_c to index it correctly; any type not named here gets the
			// ConcentrationMDP list.
			switch (cutoffUnit)
			{
				case UnitTypes.Concentration_M:
					foreach (string loopString in unit.ConcentrationM)
						ConcentrationUnitStrings.Add(loopString);
					break;
				case UnitTypes.Concentration_MD:
					foreach (string loopString in unit.ConcentrationMD)
						ConcentrationUnitStrings.Add(loopString);
					break;
				case UnitTypes.Concentration_MP:
					foreach (string loopString in unit.ConcentrationMP)
						ConcentrationUnitStrings.Add(loopString);
					break;
				case UnitTypes.Concentration_N:
					foreach (string loopString in unit.ConcentrationN)
						ConcentrationUnitStrings.Add(loopString);
					break;
				case UnitTypes.Concentration_P:
					foreach (string loopString in unit.ConcentrationP)
						ConcentrationUnitStrings.Add(loopString);
					break;
				default:  // Mass units
					foreach (string loopString in unit.ConcentrationMDP)
						ConcentrationUnitStrings.Add(loopString);
					break;
			}
		}

	}

}
