/*
 * Edits a deposition velocity source for a form, with two numeric fields: velocity and surface
 * area. Each field is text derived from a base-unit value on the source and converted through its
 * own unit code. Setting a unit rewrites that field's text from the stored value. ValidateProperty
 * parses the field named, converts it to base units, stores it on the source, and only then checks
 * that it is not negative. A list of species names lets the species be picked by index.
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
	/// <summary>
	/// A view model for the Deposition velocity source
	/// </summary>
	public class DepositionVelocitySourceViewModel : BaseElementViewModel
	{
		private ObservableCollection<ISpecies> SpeciesList;
		private List<string> speciesNameList;
		private Deposition_Velocity_Source css;

		public DepositionVelocitySourceViewModel(Deposition_Velocity_Source Source,
											 ObservableCollection<IBaseElement> SourceList,
											 ObservableCollection<ISpecies> SpeciesList) : base(Source, SourceList)
		{

			if (Source == null)
			{
				throw new ArgumentException("Source argument cannot be null.");
			}

			css = Source;
			this.SpeciesList = SpeciesList;
			// Velocity and area are stored in base units; the text fields show them in the units
			// that u_DepVel and u_DepArea select.
			this.DepositionVelocityString = NumberFormater.Format(SpeedConverter.UnitConvert(Source.DepositionVelocity, Source.u_DepVel, UnitDirection.base_to_non_base));
			this.DepositionSurfaceAreaString = NumberFormater.Format(AreaConverter.UnitConvert(Source.DepArea, Source.u_DepArea, UnitDirection.base_to_non_base));

			speciesNameList = new List<string>();
			// Each item is cast to Species, so a different ISpecies implementation throws.
			// Building the names in list order keeps name positions equal to SpeciesList
			// positions.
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
			// The getter looks up by name, so duplicate names give the first position. The setter
			// takes the species straight from SpeciesList, so an index outside the list throws.
			get { return speciesNameList.IndexOf(css.Species.Name); }
			set { css.Species = SpeciesList[value]; }
		}

		public Deposition_Velocity_Source Source
		{
			get { return css; }
		}

		public string SpeciesName
		{
			get { return css.Species.Name; }
		}

		#endregion

		#region Deposition Surface Area Get/Set Functionality

		private string depositionSurfaceAreaString;
		public string DepositionSurfaceAreaString
		{
			get { return depositionSurfaceAreaString; }
			set
			{
				depositionSurfaceAreaString = value;
				this.OnPropertyChanged("DepositionSurfaceAreaString");
			}
		}

		public short DepositionSurfaceAreaUnits
		{
			get { return Source.u_DepArea; }
			set { Source.u_DepArea = value;
			this.OnPropertyChanged("DepositionSurfaceAreaUnits");
			// Only the display unit changes here: the base-unit area stays, and any unvalidated
			// text typed into the area field is overwritten.
			this.DepositionSurfaceAreaString = NumberFormater.Format(AreaConverter.UnitConvert(Source.DepArea, Source.u_DepArea, UnitDirection.base_to_non_base));
			}
		}

		#endregion

		#region Deposition velocity Get/Set Functionality

		private string depositionVelocityString;
		public string DepositionVelocityString
		{
			get { return depositionVelocityString; }
			set{
				depositionVelocityString = value;
				this.OnPropertyChanged("DepositionVelocityString");
			}
		}

		public short DepositionVelocityUnits
		{
			get { return Source.u_DepVel; }
			set { Source.u_DepVel = value;
				this.OnPropertyChanged("DepositionVelocityUnits");
				// As with area, the base-unit velocity is kept and only its text is regenerated
				// for the new unit.
				this.DepositionVelocityString = NumberFormater.Format(SpeedConverter.UnitConvert(Source.DepositionVelocity, Source.u_DepVel, UnitDirection.base_to_non_base));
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
				case "DepositionVelocityString":
					try
					{
						// With the invariant culture, a period is the decimal point and commas are
						// treated as group separators. Null text becomes 0, and unparsable text
						// returns the message without touching the source.
						value = Convert.ToDouble(this.DepositionVelocityString, System.Globalization.CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}
					// The converted velocity is stored before the check, so a negative value stays
					// on the source even when the error is returned.
					Source.DepositionVelocity = (float)SpeedConverter.UnitConvert(value, this.Source.u_DepVel, UnitDirection.non_base_to_base);
					if(Source.DepositionVelocity < 0)
					{
						return "Deposition Velocity must be greater than or equal to zero.";
					}
					break;
				case "DepositionSurfaceAreaString":
					try
					{
						value = Convert.ToDouble(this.DepositionSurfaceAreaString, System.Globalization.CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}
					// Area follows the same order as velocity: parse, convert to base units,
					// store, and only then reject a negative value.
					Source.DepArea = (float)AreaConverter.UnitConvert(value, this.Source.u_DepArea, UnitDirection.non_base_to_base);
					if (Source.DepArea < 0)
					{
						return "Deposition Surface Area must be greater than or equal to zero.";
					}
					break;
			}

			return null;
		}
	}
}
