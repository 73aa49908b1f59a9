/*
 * Checks the unit converters in both directions, against exact worked values and over every
 * display unit. Each converter takes a value, a unit index taken from UnitStrings.GetByType and a
 * direction. The species-dependent converters read a static SpeciesForConversion, so each test
 * sets it before converting. That static state is shared across the tests, which is why the
 * assembly turns off parallel runs.
 */
using System;
using System.Collections.Generic;
using ContamBase.nsElements;
using ContamBase.nsUnits;
using Xunit;

public class UnitConversionTests
{
    /// <summary>
    /// Gives the species-dependent converters a molecular weight, decay rate, diameter and density
    /// to compute with.
    /// </summary>
    static readonly Species Radon = new Species { Name = "Rn", MolecularWeight = 222f, DecayRate = 2.1e-6f, MeanDiameter = 1e-6f, EffectiveDensity = 1000f };

    static void Convert(UnitTypes type, UnitConverterBase.UnitConverterFunction convert, string unit, double baseValue, double shown)
    {
        // The unit index is the string's position in the list for its type. IndexOf returns -1
        // when the string is not in the list.
        short index = (short)Array.IndexOf(new UnitStrings().GetByType(type), unit);
        // SItoIP must turn the base value into the shown value, and Internal must turn it back,
        // each to 6 decimal places.
        Assert.Equal(shown, convert(baseValue, index, UnitDirection.SItoIP), 6);
        Assert.Equal(baseValue, convert(shown, index, UnitDirection.Internal), 6);
    }

    [Fact]
    public void EveryDisplayUnitConvertsBackToItsBaseValue()
    {
        // All four converters share this species, so every type in the loop below has one set.
        ConSSConverter.SpeciesForConversion = DepFlowConverter.SpeciesForConversion = Mass2Converter.SpeciesForConversion = ConcentrationConverter.SpeciesForConversion = Radon;
        var converters = new Dictionary<UnitTypes, UnitConverterBase.UnitConverterFunction>
        {
            { UnitTypes.Time_Constant, TimeConstantConverter.UnitConvert }, { UnitTypes.Speed, SpeedConverter.UnitConvert },
            { UnitTypes.Mol_Diff, MolecularDiffusionConverter.UnitConvert }, { UnitTypes.Spec_Heat, SpecHeatConverter.UnitConvert },
            { UnitTypes.Length, LengthConverter.UnitConvert }, { UnitTypes.Time, DurationConverter.UnitConvert },
            { UnitTypes.Mass, MassConverter.UnitConvert }, { UnitTypes.Temperature, TemperatureConverter.UnitConvert },
            { UnitTypes.Area, AreaConverter.UnitConvert }, { UnitTypes.Volume, VolumeConverter.UnitConvert },
            { UnitTypes.Flow, FlowConverter.UnitConvert }, { UnitTypes.Density, DensityConverter.UnitConvert },
            { UnitTypes.ConcSS, ConSSConverter.UnitConvert }, { UnitTypes.Vol_Flow, VolumeFlowConverter.UnitConvert },
            { UnitTypes.Mass2, Mass2Converter.UnitConvert }, { UnitTypes.Energy, EnergyConverter.UnitConvert },
            { UnitTypes.HeatGains, HeatGainsConverter.UnitConvert }, { UnitTypes.FlowPerArea, FlowPerAreaConverter.UnitConvert },
            { UnitTypes.DepFlow, DepFlowConverter.UnitConvert }, { UnitTypes.Concentration_MDP, ConcentrationConverter.UnitConvert },
        };
        // Converts 300 base units to each display unit and back, and allows an absolute error
        // under 1e-4.
        foreach (var converter in converters)
        {
            string[] units = new UnitStrings().GetByType(converter.Key);
            for (short i = 0; i < units.Length; i++)
            {
                double shown = converter.Value(300.0, i, UnitDirection.base_to_non_base);
                double back = converter.Value(shown, i, UnitDirection.non_base_to_base);
                Assert.True(Math.Abs(back - 300.0) < 1e-4, converter.Key + " " + units[i] + ": " + back);
            }
        }
    }

    [Fact]
    public void DisplayUnitsShowTheirValues()
    {
        // Each call passes the base value first and the value shown in the unit second. For
        // example, 0.0254 m shows as 1 in.
        Convert(UnitTypes.Length, LengthConverter.UnitConvert, "in", 0.0254, 1);
        Convert(UnitTypes.Speed, SpeedConverter.UnitConvert, "m/h", 1, 3600);
        Convert(UnitTypes.Time, DurationConverter.UnitConvert, "h", 7200, 2);
        Convert(UnitTypes.Density, DensityConverter.UnitConvert, "g/cm³", 1000, 1);
        Convert(UnitTypes.Mol_Diff, MolecularDiffusionConverter.UnitConvert, "cm²/s", 1e-4, 1);
        Convert(UnitTypes.Time_Constant, TimeConstantConverter.UnitConvert, "1/dy", 1, 86400);
        Convert(UnitTypes.Volume, VolumeConverter.UnitConvert, "dm³", 1, 1000);
        // 1 kg/s on a m² is 1759.87 scfm on 10.764 ft², 163.50 scfm/ft²
        Convert(UnitTypes.FlowPerArea, FlowPerAreaConverter.UnitConvert, "scfm/ft²", 1, 1759.8671096345518 * 0.09290304);
        // 1 kg/s per m² is 2.204622622 lb/s over 1/0.09290304 ft², which is about 0.2048 lb/s/ft².
        Convert(UnitTypes.FlowPerArea, FlowPerAreaConverter.UnitConvert, "lb/s/ft²", 1, 2.204622622 * 0.09290304);
    }

    [Fact]
    public void SpeciesUnitsFollowTheSpecies()
    {
        var co = new Species { Name = "CO", MolecularWeight = 28.01f };
        ConcentrationConverter.SpeciesForConversion = ConSSConverter.SpeciesForConversion = co;
        // 1e-6 kg per kg of air is 1 mg per kg, and at 1.204 kg/m³ that is 1.204 mg/m³.
        Convert(UnitTypes.Concentration_M, ConcentrationConverter.UnitConvert, "mg/m³", 1e-6, 1.204);
        // 1 mg of CO, 28.01 kg/kmol, fills 24.04 / 28.01 mL at 20 °C, in a kg of air, 1 / 1.204 m³
        Convert(UnitTypes.Concentration_M, ConcentrationConverter.UnitConvert, "ppm", 1e-6, 24.04 / 28.01f * 1.204);
        // 1e-6 kg/s divided by 3600 is 1 mg per hour.
        Convert(UnitTypes.ConcSS, ConSSConverter.UnitConvert, "mg/h", 1e-6 / 3600, 1);
        ConcentrationConverter.SpeciesForConversion = Radon;
        // 1e-9/1.204 kg/kg times 1.204 kg/m³ is 1e-15 kg/cm³. One radon particle weighs π/6 ×
        // (1e-6 m)³ × 1000 kg/m³ = π/6 × 1e-15 kg, so this is 1/(π/6) particles per cm³.
        Convert(UnitTypes.Concentration_MDP, ConcentrationConverter.UnitConvert, "#/cm³", 1e-9 / 1.204, 1 / (Math.PI / 6));
    }

    [Fact]
    public void SpeciesUnitsNeedASpecies()
    {
        ConcentrationConverter.SpeciesForConversion = null;
        // With no species set, a species-dependent conversion throws instead of returning a value.
        Assert.Throws<Exception>(() => ConcentrationConverter.UnitConvert(1, 1, UnitDirection.base_to_non_base));
    }
}
