/*
 * Backs an editing form for a power-law source. The model is a constant a and an exponent, with
 * the emission at the model time equal to a times (TriggerTime divided by 3600) to the minus
 * exponent. The view model keeps a and that initial emission in mg/h units, plus the emission in
 * base units, as fields. ValidateProperty keeps these consistent with the source: editing the
 * emission recomputes a, and editing the time or exponent recomputes a with the emission held
 * fixed. Each new a is written back to PLconstant in base units.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Globalization;

using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsUnits;

namespace ContamBase.nsViewModel
{
	public class PowerLawSourceViewModel : BaseElementViewModel
	{
		#region Private Members

		private double a;	// model constant
		/// <summary>
		/// Ep_mgh is the emission at TriggerTime in mg/h units, and Ep is the same value in base
		/// units; Ep is what InitialEmissionFactorString displays.
		/// </summary>
		private double Ep_mgh;
		private double Ep;
		private ObservableCollection<ISpecies> SpeciesList;

		private List<string> speciesNameList;

		PowerLaw_Source css;

		string pLModelTimeString;
		string initialEmissionFactorString;
		string exponentString;
		string coefficientString;
		#endregion

		public PowerLawSourceViewModel(PowerLaw_Source Source, ObservableCollection<IBaseElement> SourceList, ObservableCollection<ISpecies> SpeciesList)
			: base(Source, SourceList)
		{
			if (Source == null)
				throw new ArgumentException("Source argument cannot be null.");

			css = Source;

			this.SpeciesList = SpeciesList;

			// compute to mg/h
			ConSSConverter.SpeciesForConversion = css.Species;
			// As an example, a = 10 and TriggerTime 7200 give 2 hours; with exponent 0.5, Ep_mgh =
			// 10 × 2^-0.5 ≈ 7.07.
			a = ConSSConverter.UnitConvert(Source.PLconstant, (short)enumUnitStandard.mgh, UnitDirection.base_to_non_base);
			Ep_mgh = a * Math.Pow(Source.TriggerTime / 3600.0F, -Source.PLexponent);

			Ep = (float)ConSSConverter.UnitConvert(Ep_mgh, (short)enumUnitStandard.mgh, UnitDirection.non_base_to_base);

			InitialEmissionFactorString = NumberFormater.Format(ConSSConverter.UnitConvert(Ep, Source.u_pc, UnitDirection.base_to_non_base));
			coefficientString = NumberFormater.Format(a);
			PLModelTimeString = NumberFormater.Format(DurationConverter.UnitConvert(Source.TriggerTime, Source.u_t, UnitDirection.base_to_non_base));
			ExponentString = NumberFormater.Format((double)Source.PLexponent);

			speciesNameList = new List<string>();

			foreach (Species loopSpecies in SpeciesList)
				speciesNameList.Add(loopSpecies.Name);

		}

		public List<string> SpeciesNameList
		{
			get { return speciesNameList; }
		}

		public int SpeciesIndex
		{
			get { return speciesNameList.IndexOf(css.Species.Name); }

			set 
			{
				// a and Ep_mgh keep their mg/h values; only the base-unit Ep and its string are
				// re-derived through the converter with the new species. Source.PLconstant is not
				// reassigned here.
				css.Species = SpeciesList[value];
				ConSSConverter.SpeciesForConversion = css.Species;

				// compute to mg/h
				Ep_mgh = a * Math.Pow(Source.TriggerTime / 3600.0F, -Source.PLexponent);

				Ep = ConSSConverter.UnitConvert(Ep_mgh, (short)enumUnitStandard.mgh, UnitDirection.non_base_to_base);

				InitialEmissionFactorString = NumberFormater.Format(ConSSConverter.UnitConvert(Ep, Source.u_pc, UnitDirection.base_to_non_base));
			}
		}

		public PowerLaw_Source Source
		{
			get { return css; }
			
		}

		public string SpeciesName
		{
			get { return css.Species.Name; }
			
		}


		public string PLModelTimeString
		{
			get { return pLModelTimeString; }
			set
			{
				pLModelTimeString = value;
				OnPropertyChanged("PLModelTimeString");
			}
		}

		public short PLModelTimeUnits
		{
			get { return Source.u_t; }
			set
			{
				Source.u_t = value;
				OnPropertyChanged("PLModelTimeUnits");
				// TriggerTime stays in base units; only its display is converted to the newly
				// chosen unit.
				PLModelTimeString = NumberFormater.Format(DurationConverter.UnitConvert(Source.TriggerTime, Source.u_t, UnitDirection.base_to_non_base)); // need to do this for some reason
			}
		}

		public string InitialEmissionFactorString
		{
			get { return initialEmissionFactorString; }
			set
			{
				initialEmissionFactorString = value;
				OnPropertyChanged("InitialEmissionFactorString");
			}
		}

		public short InitialEmissionFactorUnits
		{
			get { return Source.u_pc; }
			set
			{
				Source.u_pc = value;
				OnPropertyChanged("InitialEmissionFactorUnits");
				ConSSConverter.SpeciesForConversion = css.Species;
				// Ep stays in base units; only its display in u_pc changes.
				InitialEmissionFactorString = NumberFormater.Format(ConSSConverter.UnitConvert(Ep, Source.u_pc, UnitDirection.base_to_non_base)); // need to do this for some reason
			}
		}

		public string ExponentString
		{
			get { return exponentString; }
			set
			{
				exponentString = value;
				OnPropertyChanged("ExponentString");
			}
		}

		public string CoefficientString
		{
			get { return coefficientString; }
			set
			{
				coefficientString = value;
				OnPropertyChanged("CoefficientString");
			}
		}

		#region IDataErrorInfo Members

		protected override string ValidateProperty(string PropertyName)
		{
			string BaseResult = base.ValidateProperty(PropertyName);
			if (BaseResult != null)
				return BaseResult;

			double newInitialEmissionFactor, newModelTime, newExponent;

			switch (PropertyName)
			{
				case "InitialEmissionFactorString":
					try
					{
						newInitialEmissionFactor = Convert.ToDouble(InitialEmissionFactorString, CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}

					ConSSConverter.SpeciesForConversion = css.Species;
					// Ep is replaced before the sign check, so a rejected negative value still
					// replaces Ep while a and PLconstant keep their old values.
					Ep = ConSSConverter.UnitConvert(newInitialEmissionFactor, Source.u_pc, UnitDirection.non_base_to_base);

					if (Ep < 0.0)
						return "Initial Emission Factor must be greater than or equal to zero.";

					// compute new model constant

					Ep_mgh = ConSSConverter.UnitConvert(Ep, (short)enumUnitStandard.mgh, UnitDirection.base_to_non_base);

					// This inverts the constructor's formula: a = Ep_mgh ×
					// (TriggerTime/3600)^exponent. With Ep_mgh 7.07, 2 hours and exponent 0.5, it
					// gives back a ≈ 10.
					double newCoef = Ep_mgh * Math.Pow(Source.TriggerTime / 3600.0F, Source.PLexponent);
					a = newCoef;

					CoefficientString = NumberFormater.Format(newCoef);

					Source.PLconstant = (float)ConSSConverter.UnitConvert(newCoef, (short)enumUnitStandard.mgh, UnitDirection.non_base_to_base);


					break;

				case "PLModelTimeString":
					try
					{
						newModelTime = Convert.ToDouble(PLModelTimeString, CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}

					Source.TriggerTime = (float)DurationConverter.UnitConvert(newModelTime, Source.u_t, UnitDirection.non_base_to_base);

					// Times below one second are rejected after being stored. At 0, Math.Pow(0,
					// -exponent) in the constructor and species setter would be infinite for a
					// positive exponent.
					if (Source.TriggerTime < 1)
						return "PL Model Time must be at least 1 second.";

					// compute new model constant
					ConSSConverter.SpeciesForConversion = css.Species;
					// Ep_mgh is held fixed, so a new model time changes a instead of the initial
					// emission.
					a = Ep_mgh * Math.Pow(Source.TriggerTime / 3600.0F, Source.PLexponent);

					CoefficientString = NumberFormater.Format(a);

					Source.PLconstant = (float)ConSSConverter.UnitConvert(a, (short)enumUnitStandard.mgh, UnitDirection.non_base_to_base);


					break;

				case "ExponentString":
					try
					{
						newExponent = Convert.ToDouble(ExponentString, CultureInfo.InvariantCulture);
					}
					catch
					{
						return "The value given is not a valid number.";
					}

					Source.PLexponent = (float)newExponent;
					// A negative exponent is stored on the source before being rejected, and a is
					// then not recomputed.
					if (Source.PLexponent < 0)
						return "The exponent must be greater than or equal to zero.";

					// compute new model constant
					ConSSConverter.SpeciesForConversion = css.Species;
					// As with the time, the emission at TriggerTime is held and a absorbs the new
					// exponent; an exponent of 0 makes a equal Ep_mgh.
					a = Ep_mgh * Math.Pow(Source.TriggerTime / 3600.0F, Source.PLexponent);

					CoefficientString = NumberFormater.Format(a);

					Source.PLconstant = (float)ConSSConverter.UnitConvert(a, (short)enumUnitStandard.mgh, UnitDirection.non_base_to_base);


					break;

			}

			return null;
		}
		#endregion
	}
}
