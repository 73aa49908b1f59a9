/*
 * Checks the source view models. They parse typed strings, report problems through IDataErrorInfo
 * and IsValid, and write accepted values into the element in base units. A name is checked against
 * the sibling collection passed in, and SpeciesIndex picks from the species collection.
 * SuperSourceViewModel hands editing and creation to the static EditSource and NewSource
 * delegates, so a test must set them before calling EditElement or NewElement.
 */
using System.Collections.ObjectModel;
using System.ComponentModel;
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsViewModel;
using Xunit;

public class ViewModelTests
{
    [Fact]
    public void SourceViewModelStoresTypedValuesInBaseUnits()
    {
        var co = new Species { Name = "CO", MolecularWeight = 28.01f };
        // The units setting decides how typed text is turned into the stored rate.
        var source = new Constant_Source(co) { Name = "stove", GenerationRateUnits = 29 };
        // The sibling named heater gives the name check a clash to find.
        var siblings = new ObservableCollection<IBaseElement> { new Constant_Source(co) { Name = "heater" } };
        var vm = new ConstantSourceViewModel(source, siblings, new ObservableCollection<ISpecies> { co });
        IDataErrorInfo errors = vm;

        vm.GenerationRateString = "3600";
        Assert.Null(errors["GenerationRateString"]);
        // Typed 3600 in the chosen units is stored as 1e-6 in base units.
        Assert.Equal(1e-6f, source.GenerationRate);
        Assert.True(vm.IsValid());

        vm.GenerationRateString = "many";
        Assert.Equal("The value given is not a valid number.", errors["GenerationRateString"]);
        // A negative rate is refused with its own message, separate from the not-a-number message.
        vm.GenerationRateString = "-1";
        Assert.Equal("Generation rate must be greater than or equal to zero.", errors["GenerationRateString"]);
        Assert.False(vm.IsValid());
        // Valid text clears the earlier error.
        vm.GenerationRateString = "1";
        Assert.Null(errors["GenerationRateString"]);

        vm.Name = "heater";
        Assert.False(vm.IsValid());
        // A clash with a sibling's name shows up through IsValid and GetErrorMessage.
        Assert.Equal("The name heater is already used.", vm.GetErrorMessage());
        vm.Name = "";
        Assert.Equal("A name must be given.", errors["Name"]);
        vm.Name = "gas stove";
        Assert.Equal("A name must not contain a space.", errors["Name"]);
        vm.Name = "stove";
        Assert.True(vm.IsValid());
        Assert.Null(vm.GetErrorMessage());
    }

    [Fact]
    public void PowerLawEmissionTypedInOutlivesAChangeOfSpecies()
    {
        var co = new Species { Name = "CO", MolecularWeight = 28.01f };
        // u_pc selects the display unit for the emission factor.
        var source = new PowerLaw_Source(co) { Name = "pl", PLconstant = 1e-6f, PLexponent = 1f, TriggerTime = 7200f, u_pc = (short)ContamBase.nsUnits.enumUnitStandard.mgh };
        var vm = new PowerLawSourceViewModel(source, new ObservableCollection<IBaseElement>(), new ObservableCollection<ISpecies> { co });
        IDataErrorInfo errors = vm;
        vm.InitialEmissionFactorString = "4";
        Assert.Null(errors["InitialEmissionFactorString"]);
        // Changing the species must not alter the value the user typed: it still reads 4 to 4
        // places afterwards.
        vm.SpeciesIndex = 0;
        Assert.Equal(4, double.Parse(vm.InitialEmissionFactorString, System.Globalization.CultureInfo.InvariantCulture), 4);
    }

    [Fact]
    public void EditedSpeciesIsCopiedBackToTheSource()
    {
        var co = new Species { Name = "CO" };
        var hcho = new Species { Name = "HCHO" };
        var source = new Constant_Source(co) { Name = "stove" };
        // The view model edits a copy, and CopyTo writes the edits back onto the source.
        var copy = source.Copy();
        new ConstantSourceViewModel(copy, new ObservableCollection<IBaseElement>(), new ObservableCollection<ISpecies> { co, hcho }).SpeciesIndex = 1;
        copy.CopyTo(source);
        // The source gets the same species object from the list, not an equal copy.
        Assert.Same(hcho, source.Species);
    }

    [Fact]
    public void SuperSourceDialogEditsAndMakesSourcesThroughTheProgram()
    {
        var stove = new Constant_Source(new Species { Name = "CO" }) { Name = "stove" };
        var heater = new Constant_Source(stove.Species) { Name = "heater" };
        // The available list starts with stove alone.
        var vm = new SuperSourceViewModel(new Super_Source(), new ObservableCollection<IBaseElement>(), new ObservableCollection<ITyped_Source> { stove });
        ITyped_Source edited = null;
        // These delegates are static, so any earlier setting would remain in place until this test
        // replaces it.
        SuperSourceViewModel.EditSource = source => edited = source;
        vm.SelectedSubElement = stove;
        vm.EditElement();
        Assert.Same(stove, edited);

        // The view model adds the element NewSource returns only when it is not null and not a
        // Super_Source, so heater is the only one added.
        foreach (ITyped_Source made in new ITyped_Source[] { null, new Super_Source(), heater })
        {
            SuperSourceViewModel.NewSource = () => made;
            vm.NewElement();
        }
        Assert.Equal(new[] { stove, heater }, vm.AvailableElementsList);
    }

    [Fact]
    public void SuperSourceAddSkipsAnEmptySelection()
    {
        var stove = new Constant_Source(new Species { Name = "CO" }) { Name = "stove" };
        var vm = new SuperSourceViewModel(new Super_Source { Name = "kitchen" }, new ObservableCollection<IBaseElement>(), new ObservableCollection<ITyped_Source> { stove });
        vm.SelectedAvailableElement = stove;
        // The first call moves stove into the sub-element list. The second call, with nothing
        // selected, adds nothing.
        vm.AddSubElement();
        vm.SelectedAvailableElement = null;
        vm.AddSubElement();
        Assert.Equal(new[] { stove }, vm.SubElementList);
        // A single sub element is not enough for a super source.
        Assert.Equal("A super source element requires at least 2 sub elements.", ((IDataErrorInfo)vm)["SubElementList"]);
    }
}
