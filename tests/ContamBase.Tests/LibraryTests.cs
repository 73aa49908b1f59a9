/*
 * Builds a source/sink library with two species, one source of each of eleven kinds and a
 * super-source, saves it, reads it back and compares every public number, flag and name. Fill
 * gives each field a distinct value from one counter shared by all calls, so a value read into the
 * wrong slot shows as a mismatch in Values. Other tests feed edited copies of the saved text to
 * library_read to see a refused file leave the library as it was, and ask which species and
 * sources are in use.
 */
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using ContamBase;
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using Xunit;

public class LibraryTests
{
    /// <summary>
    /// Shared by every Fill call and never reset, so values keep rising across elements and tests.
    /// </summary>
    static int counter;

    /// <summary>Gives every number and flag of the element its own value.</summary>
    static T Fill<T>(T element, string name)
    {
        ((IBaseElement)element).Name = name;
        ((IBaseElement)element).Description = "the " + name;
        // Floats get counter × 0.25 and shorts counter mod 9; a counter of 7 gives 1.75 or 7.
        foreach (FieldInfo f in element.GetType().GetFields().Where(f => f.FieldType == typeof(float) || f.FieldType == typeof(short)))
            f.SetValue(element, f.FieldType == typeof(float) ? (object)(++counter * 0.25f) : (short)(++counter % 9));
        // ISpecies properties other than names: floats as above, shorts mod 5, and the remaining
        // property types receive true.
        foreach (PropertyInfo p in typeof(ISpecies).GetProperties().Where(p => element is ISpecies && p.PropertyType != typeof(string) && p.PropertyType != typeof(ElementName)))
            p.SetValue(element, p.PropertyType == typeof(float) ? (object)(++counter * 0.25f) : p.PropertyType == typeof(short) ? (object)(short)(++counter % 5) : true);
        return element;
    }

    /// <summary>
    /// Flattens an element into one string of its public fields (int arrays left out), its
    /// IBaseElement properties and, for species, its ISpecies properties, skipping ElementName.
    /// Species references become their names and source lists the joined names of their items, so
    /// objects read from a file compare equal to the originals.
    /// </summary>
    static string Values(object element) => string.Join(" ",
        element.GetType().GetFields().Where(f => f.FieldType != typeof(int[])).Select(f => f.GetValue(element))
            .Concat(typeof(IBaseElement).GetProperties().Concat(element is ISpecies ? typeof(ISpecies).GetProperties() : new PropertyInfo[0]).Where(p => p.PropertyType != typeof(ElementName)).Select(p => p.GetValue(element)))
            .Select(v => v is ISpecies s ? s.Name : v is System.Collections.Generic.IEnumerable<ITyped_Source> l ? string.Join(",", l.Select(x => x.Name)) : v));

    static clsContamLibrary Library()
    {
        var library = new clsContamLibrary(clsContamLibrary.lib_type.SourceSink) { Description = "two species, every source" };
        var co = Fill(new Species(), "CO");
        var pm = Fill(new Species(), "PM2.5");
        library.SpeciesList.Add(co.NameElement, co);
        library.SpeciesList.Add(pm.NameElement, pm);
        // Each source is filled below with its own csse_name as Name.
        var sources = new ITyped_Source[] { new Boundary_Layer_Source(co), new Burst_Source(pm), new Constant_Source(co), new Cutoff_Source(co),
            new Decaying_Source(co), new Pressure_Source(co), new Deposition_Velocity_Source(pm), new Deposition_Rate_Source(pm),
            new PowerLaw_Source(co), new Peak_Source(co), new Deposition_Velocity_Resuspension_Source(pm) };
        foreach (var source in sources) library.SourceElementList.Add(Fill(source, source.csse_name).NameElement, source);
        // The super-source holds sources[2] and sources[9], a constant and a peak source, making
        // 12 entries with the eleven single kinds.
        var super = new Super_Source { Name = "all", Description = "sub-sources" };
        super.SubSourceList.Add(sources[2]);
        super.SubSourceList.Add(sources[9]);
        library.SourceElementList.Add(super.NameElement, super);
        return library;
    }

    [Fact]
    public void SavesAndReadsBackEveryElement()
    {
        var library = Library();
        string file = TestFiles.Temp(".lb0");
        library.library_save(file);

        var read = new clsContamLibrary(clsContamLibrary.lib_type.SourceSink);
        // library_read returns 0 when it accepts the file.
        Assert.Equal(0, read.library_read(file));
        Assert.Equal(library.Description, read.Description);
        Assert.Equal(library.SpeciesList.Select(Values), read.SpeciesList.Select(Values));
        Assert.Equal(12, read.SourceElementList.Count);
        // Both the runtime types and the flattened values must match, in the same order.
        Assert.Equal(library.SourceElementList.Select(s => s.GetType()), read.SourceElementList.Select(s => s.GetType()));
        Assert.Equal(library.SourceElementList.Select(Values), read.SourceElementList.Select(Values));
    }

    [Fact]
    public void OtherFilesLeaveTheLibraryAsItWas()
    {
        var library = Library();
        string file = TestFiles.Temp(".lb0");
        library.library_save(file);
        string text = File.ReadAllText(file);
        var errors = TestFiles.Errors();

        // A file of another library type is refused with 1, and the single message expected below
        // shows it adds none.
        Assert.Equal(1, library.library_read(TestFiles.Temp(".lb0", text.Replace("SourceSink", "Filters"))));
        // The saved super-source line names its two sub-sources, css and pkm; replacing pkm with
        // an unknown name makes the read fail and report that name with the super-source's name.
        Assert.Equal(1, library.library_read(TestFiles.Temp(".lb0", text.Replace(" sup 2 css pkm", " sup 2 css none"))));
        Assert.Equal(new[] { "2 Unknown sub-source none of all" }, errors);
        // Neither refused read changes the counts or the description.
        Assert.Equal(2, library.SpeciesList.Count);
        Assert.Equal(12, library.SourceElementList.Count);
        Assert.Equal("two species, every source", library.Description);
    }

    [Fact]
    public void UsedSpeciesAndSubSourcesAreKnown()
    {
        var library = Library();
        var unused = new Species { Name = "O3" };
        library.SpeciesList.Add(unused.NameElement, unused);

        // PM2.5 is used by the burst and deposition sources, while O3 was added without any
        // source.
        Assert.True(library.IsSpeciesUsed("PM2.5"));
        Assert.False(library.IsSpeciesUsed("O3"));
        // pkm is one of the super-source's two sub-sources; cut is not among them.
        Assert.True(library.IsSourceUsedBySuperSource("pkm"));
        Assert.False(library.IsSourceUsedBySuperSource("cut"));
    }
}
