/*
 * Backs an editing form for a burst source. The constructor turns the stored mass, kept in base
 * units, into a display string in the chosen mass unit, and the species picker maps between list
 * positions and the source's species. Edited text comes back through ValidateProperty, which
 * parses it, converts it to base units and writes it to the source. Changing the unit only
 * reformats the string from the stored mass.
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
	public class BurstSourceViewModel : BaseElementViewModel
	{
		#region Private Members
		ObservableCollection<ISpecies> SpeciesList;

		private List<string> speciesNameList;

		Burst_Source css;

		string massAddedToZoneString;

		#endregion

		public BurstSourceViewModel(Burst_Source Source, ObservableCollection<IBaseElement> SourceList, ObservableCollection<ISpecies> SpeciesList)
			: base(Source, SourceList)
		{
			if (Source == null)
				throw new ArgumentException("Source argument cannot be null.");

			css = Source;

			this.SpeciesList = SpeciesList;

			// mass added to zone
			MassAddedToZoneString = NumberFormater.Format(MassConverter.UnitConvert(Source.MassAddedToZone, Source.Umass, UnitDirection.base_to_non_base)); // need to do this for some reason

			speciesNameList = new List<string>();

			// Names are added in SpeciesList order, which SpeciesIndex relies on to map a position
			// back to a species; any entry that is not a Species makes this cast throw.
			foreach (Species loopSpecies in SpeciesList)
				speciesNameList.Add(loopSpecies.Name);

		}

		public List<string> SpeciesNameList
		{
			get { return speciesNameList; }
		}

		public int SpeciesIndex
		{
			// Returns -1 when the current species' name is not in the list.
			get { return speciesNameList.IndexOf(css.Species.Name); }

			set { css.Species = SpeciesList[value]; }
		}

		public Burst_Source Source
		{
			get { return css; }
		}

		public string SpeciesName
		{
			get { return css.Species.Name; }
		}


		public string MassAddedToZoneString
		{
			get { return massAddedToZoneString; }
			set
			{
				massAddedToZoneString = value;
				OnPropertyChanged("MassAddedToZoneString");
			}
		}

		public short MassAddedUnits
		{
			get { return Source.Umass; }
			set
			{
				Source.Umass = value;
				OnPropertyChanged("MassAddedUnits");
				// Reformatting from the stored base value converts the displayed mass to the new
				// unit instead of reinterpreting the typed number.
				MassAddedToZoneString = NumberFormater.Format(MassConverter.UnitConvert(Source.MassAddedToZone, Source.Umass, UnitDirection.base_to_non_base)); // need to do this for some reason
			}
		}


		#region IDataErrorInfo Members

		protected override string ValidateProperty(string PropertyName)
		{
			string BaseResult = base.ValidateProperty(PropertyName);
			if (BaseResult != null)
				return BaseResult;

			double dMassAddedToZone;

			switch (PropertyName)
			{
				case "MassAddedToZoneString":
					try
					{
						// An empty string fails to parse and returns the message below; a null
						// string converts to 0.
						dMassAddedToZone = Convert.ToDouble(MassAddedToZoneString, CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}

					// The converted mass is written to the source before the sign check, so a
					// rejected negative value stays on the source while the error is shown.
					Source.MassAddedToZone = (float)MassConverter.UnitConvert(dMassAddedToZone, Source.Umass, UnitDirection.non_base_to_base);

					if (Source.MassAddedToZone < 0)
						return "Mass added must be greater than or equal to zero.";

					break;
			}

			return null;
		}
		#endregion
	}

}
