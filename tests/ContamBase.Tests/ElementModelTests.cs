/*
 * Checks how a species chooses its concentration unit type from molecular weight, diameter,
 * density and decay rate, how unit indexes map between two concentration types, and what a
 * power-law source reports and how it copies.
 */
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsUnits;
using Xunit;

public class ElementModelTests
{
    /// <summary>
    /// A molecular weight above zero selects a mass type; diameter and density together add the
    /// particle form, and one without the other, as in the last row, does not. A decay rate then
    /// turns M into MD and MP into MDP, leaving N and P as they were.
    /// </summary>
    [Theory]
    [InlineData(0f, 0f, 0f, UnitTypes.Concentration_N)]
    [InlineData(0f, 1f, 1f, UnitTypes.Concentration_P)]
    [InlineData(28f, 0f, 0f, UnitTypes.Concentration_M)]
    [InlineData(28f, 1f, 1f, UnitTypes.Concentration_MP)]
    [InlineData(28f, 0f, 1f, UnitTypes.Concentration_M)]
    public void ConcentrationUnitsFollowTheSpeciesProperties(float molecularWeight, float diameter, float density, UnitTypes expected)
    {
        var species = new Species { MolecularWeight = molecularWeight, MeanDiameter = diameter, EffectiveDensity = density };
        Assert.Equal(expected, species.GetConcUnitType());
        species.DecayRate = 0.1f;
        UnitTypes withDecay = expected == UnitTypes.Concentration_M ? UnitTypes.Concentration_MD
            : expected == UnitTypes.Concentration_MP ? UnitTypes.Concentration_MDP : expected;
        Assert.Equal(withDecay, species.GetConcUnitType());
    }

    [Fact]
    public void ConcentrationUnitsWithoutACounterpartMapToTheFirst()
    {
        // MDP's Bq/kg has no mass-only counterpart; its kg/m³ is the mass list's fourth unit
        Assert.Equal(0, SpeciesUtilities.ConvertConcUnits(UnitTypes.Concentration_MDP, UnitTypes.Concentration_M, 3));
        Assert.Equal(3, SpeciesUtilities.ConvertConcUnits(UnitTypes.Concentration_MDP, UnitTypes.Concentration_M, 7));
    }

    [Fact]
    public void PowerLawSourceGivesItsEmissionAtTheModelTimeAndCopiesApart()
    {
        var source = new PowerLaw_Source(new Species { Name = "CO" }) { Name = "pl", PLconstant = 2f, PLexponent = 1f, TriggerTime = 7200f };
        // With these settings the initial factor is 1, and a source named pl reports csse_name
        // plm.
        Assert.Equal(1f, source.GetInitialEmisionFactor());
        Assert.Equal("plm", source.csse_name);
        Assert.Equal(enumSourceType.NrccPowerLaw, source.Source_Type);

        // Copy makes a separate object: raising its constant leaves the original at 2, while the
        // name and the species reference carry over.
        PowerLaw_Source copy = source.Copy();
        copy.PLconstant = 4f;
        Assert.Equal(2f, source.PLconstant);
        Assert.Equal("pl", copy.Name);
        Assert.Same(source.Species, copy.Species);
    }
}
