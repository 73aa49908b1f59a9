/*
 * Keeps a library of species and source/sink elements in two lists sorted by element name, and
 * saves it to or reads it from a text file. library_save writes the header, the description and
 * each section in turn, and library_read parses that same layout into local lists. The live lists
 * are replaced only after the whole file has parsed. The values of simple sources are written and
 * read by reflection over the source type's fields, so both sides see the same field order without
 * code for each type. Super sources store only the names of their sub-sources, and these names are
 * resolved after every source has been read.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;
using ContamBase.nsExtensionMethods;

namespace ContamBase
{
    /// <summary>
    /// A library file (*.lb0) of species and source/sink elements. The file holds:
    /// a header line naming the file kind and the library type; the description line; the
    /// species section and the source/sink section, each a count line, one record per element
    /// followed by the element's description line, and -999. A species record holds its name,
    /// flags and each quantity with its unit code; a source record its name, type code and
    /// species name, then its fields in their declared order; a super source record its name,
    /// type code and the number and names of its sub-sources.
    /// </summary>
    public class clsContamLibrary
    {
        /// <summary>
        /// The member's name is written into the header and compared as text on read, so renaming
        /// it changes which files are accepted.
        /// </summary>
        public enum lib_type { SourceSink }

        /// <summary>
        /// The first word of the header. library_read rejects a file that starts with any other
        /// word.
        /// </summary>
        private const string FileKind = "ContamLibrary";
        /// <summary>
        /// Fixed at construction. It decides which header this library writes and which one it
        /// accepts.
        /// </summary>
        private readonly lib_type type;

        /// <summary>
        /// library_read clears and refills these lists in place rather than assigning new ones.
        /// </summary>
        public SortedElementList<ElementName, ISpecies> SpeciesList;
        public SortedElementList<ElementName, ITyped_Source> SourceElementList;
        public string Description;

        public clsContamLibrary(lib_type Type)
        {
            type = Type;
            Description = "";
            SpeciesList = new SortedElementList<ElementName, ISpecies>();
            SourceElementList = new SortedElementList<ElementName, ITyped_Source>();
        }

        public int DescrMaxLength
        {
            get { return 71; }
        }

        /// <summary>
        /// True when a source of the library is of this species; such a species can't be deleted.
        /// </summary>
        public bool IsSpeciesUsed(string Name)
        {
            // Only elements that are Simple_Source are checked, and names are matched with ==,
            // which is exact and case-sensitive.
            return SourceElementList.OfType<Simple_Source>().Any(s => s.Species.Name == Name);
        }

        /// <summary>
        /// True when a super source of the library holds this source; it can't be deleted then.
        /// </summary>
        public bool IsSourceUsedBySuperSource(string Name)
        {
            // Only the direct SubSourceList of each Super_Source is searched, and names are
            // matched exactly.
            return SourceElementList.OfType<Super_Source>().Any(ss => ss.SubSourceList.Any(s => s.Name == Name));
        }

        /// <summary>
        /// The float and unit code fields of a source, in the order they are declared.
        /// </summary>
        private static IEnumerable<FieldInfo> SourceFields(ITyped_Source Source)
        {
            // Takes only public fields of type float or short, so properties and fields of any
            // other type are neither saved nor read. Save and read both call this for a given
            // type, so their field order is the same. For example, fields declared as float a,
            // short u, float b are written and read as "a u b".
            return Source.GetType().GetFields().Where(f => f.FieldType == typeof(float) || f.FieldType == typeof(short)).OrderBy(f => f.MetadataToken);
        }

        /// <summary>
        /// library_save writes each source's csse_name in the type position, so these codes must
        /// match those names for a saved file to read back. "sup" is handled by the caller before
        /// this is reached. An unknown code throws, and library_read's catch turns that into a
        /// return of 1.
        /// </summary>
        private static ITyped_Source NewSource(string Code, ISpecies Species)
        {
            switch (Code)
            {
                case "bld": return new Boundary_Layer_Source(Species);
                case "brs": return new Burst_Source(Species);
                case "css": return new Constant_Source(Species);
                case "cut": return new Cutoff_Source(Species);
                case "eds": return new Decaying_Source(Species);
                case "prs": return new Pressure_Source(Species);
                case "dvs": return new Deposition_Velocity_Source(Species);
                case "drs": return new Deposition_Rate_Source(Species);
                case "plm": return new PowerLaw_Source(Species);
                case "pkm": return new Peak_Source(Species);
                case "dvr": return new Deposition_Velocity_Resuspension_Source(Species);
                default: throw new Exception("Unknown source/sink type: " + Code);
            }
        }

        /// <summary>
        /// The file is overwritten. Unlike library_read, this method lets exceptions reach the
        /// caller, and the using block still closes the writer.
        /// </summary>
        public void library_save(string FileName)
        {
            using (StreamWriter SWriter = FileIO.GetOutputStream(FileName, false))
            {
                SWriter.WriteLine("{0} {1}", FileKind, type);
                SWriter.WriteLine(Description);

                // The count lets the reader size its loop, and the -999 after the records lets it
                // check that the count was right.
                SWriter.WriteLine("{0} ! species:", SpeciesList.Count);
                SWriter.WriteLine("! name sim ntr molwt mdiam u edens u decay u Dm u ccdef u Cp u");
                foreach (ISpecies s in SpeciesList)
                {
                    // Booleans are written as 1 or 0 for ReadBoolean. The order of the quantities
                    // and unit codes here must match the read sequence in library_read field for
                    // field.
                    SWriter.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8} {9} {10} {11} {12} {13} {14} {15}", s.Name, s.Simulated ? 1 : 0, s.NonTrace ? 1 : 0,
                        s.MolecularWeight.ToIG6String(), s.MeanDiameter.ToIG6String(), s.MeanDiameterUnits, s.EffectiveDensity.ToIG6String(), s.EffectiveDensityUnits,
                        s.DecayRate.ToIG6String(), s.DecayRateUnits, s.MolecularDiffusion.ToIG6String(), s.MolecularDiffusionUnits,
                        s.DefaultConcentration.ToIG6String(), s.DefaultConcentrationUnits, s.SpecificHeat.ToIG6String(), s.SpecificHeatUnits);
                    // The description gets its own line so that it may contain spaces, and the
                    // reader takes the whole line.
                    SWriter.WriteLine(s.Description);
                }
                SWriter.WriteLine("{0}", -999);

                SWriter.WriteLine("{0} ! source/sink elements:", SourceElementList.Count);
                SWriter.WriteLine("! name type species values | name sup n sub-sources");
                foreach (ITyped_Source src in SourceElementList)
                {
                    // The name and the type code come first for every source, because the reader
                    // needs the code before it knows how the rest of the line is laid out.
                    SWriter.Write("{0} {1}", src.Name, src.csse_name);
                    Super_Source ss = src as Super_Source;
                    if (ss != null)
                    {
                        // The count comes before the names because the reader loops on it.
                        SWriter.Write(" {0}", ss.SubSourceList.Count);
                        foreach (ITyped_Source sub in ss.SubSourceList) SWriter.Write(" {0}", sub.Name);
                    }
                    else
                    {
                        // The species is written by name. The reader looks it up among the species
                        // it has just read, which works because the species section is written
                        // first.
                        SWriter.Write(" {0}", ((Simple_Source)src).Species.Name);
                        foreach (FieldInfo f in SourceFields(src))
                            SWriter.Write(" {0}", f.FieldType == typeof(float) ? ((float)f.GetValue(src)).ToIG6String() : f.GetValue(src));
                    }
                    // Ends the record line, so that the description follows on a line of its own.
                    SWriter.WriteLine();
                    SWriter.WriteLine(src.Description);
                }
                SWriter.WriteLine("{0}", -999);
            }
        }

        /// <summary>
        /// Returns 0 once the file is read, and 1 when it is not a library of this type or can't
        /// be read; the library is then left as it was.
        /// </summary>
        public int library_read(string FileName)
        {
            // Everything is parsed into these locals first, so an early return or an exception
            // leaves the live lists and the description untouched.
            var species = new SortedElementList<ElementName, ISpecies>();
            var sources = new SortedElementList<ElementName, ITyped_Source>();
            // Sub-source names are held here until every source exists, keyed by the Super_Source
            // object that names them.
            var subSourceNames = new Dictionary<Super_Source, List<string>>();
            string description;
            try
            {
                using (StreamReader Rdr = FileIO.GetInputStream(FileName))
                {
                    clsBribemexReader FileReader = new clsBribemexReader(Rdr, false);
                    // Both header words must match. A mismatch returns 1 without raising a
                    // message.
                    if (FileReader.ReadString(clsBribemexReader.ReadTypes.nextword) != FileKind
                        || FileReader.ReadString(clsBribemexReader.ReadTypes.nextword) != type.ToString())
                        return 1;
                    description = FileReader.ReadString(clsBribemexReader.ReadTypes.allofnextline);

                    // A count of zero or less runs no records, and the -999 check then expects the
                    // sentinel on the next line.
                    int n = FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "number of species", "library");
                    for (int i = 0; i < n; i++)
                    {
                        Species s = new Species();
                        s.Name = FileReader.ReadString(clsBribemexReader.ReadTypes.firstwordnextline);
                        s.Simulated = FileReader.ReadBoolean(clsBribemexReader.ReadTypes.nextword);
                        s.NonTrace = FileReader.ReadBoolean(clsBribemexReader.ReadTypes.nextword);
                        s.MolecularWeight = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "molecular weight", s.Name);
                        s.MeanDiameter = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "mean diameter", s.Name);
                        s.MeanDiameterUnits = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "units", s.Name);
                        s.EffectiveDensity = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "effective density", s.Name);
                        s.EffectiveDensityUnits = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "units", s.Name);
                        s.DecayRate = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "decay rate", s.Name);
                        s.DecayRateUnits = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "units", s.Name);
                        s.MolecularDiffusion = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "molecular diffusion", s.Name);
                        s.MolecularDiffusionUnits = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "units", s.Name);
                        s.DefaultConcentration = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "default concentration", s.Name);
                        s.DefaultConcentrationUnits = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "units", s.Name);
                        s.SpecificHeat = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "specific heat", s.Name);
                        s.SpecificHeatUnits = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "units", s.Name);
                        s.Description = FileReader.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                        species.Add(s.NameElement, s);
                    }
                    // If the count disagrees with the number of records, the word read here is not
                    // -999 and the method returns 1.
                    if (FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "section end indicator", "species section") != -999)
                        return 1;

                    n = FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "number of source/sink elements", "library");
                    for (int i = 0; i < n; i++)
                    {
                        string name = FileReader.ReadString(clsBribemexReader.ReadTypes.firstwordnextline);
                        string code = FileReader.ReadString(clsBribemexReader.ReadTypes.nextword);
                        ITyped_Source src;
                        // Super sources are recognised here, before NewSource, because they have
                        // no species and no field values.
                        if (code == "sup")
                        {
                            Super_Source ss = new Super_Source();
                            int nsub = FileReader.ReadInteger(clsBribemexReader.ReadTypes.nextword, "number of sub-sources", name);
                            subSourceNames[ss] = new List<string>();
                            // The names stay unresolved strings at this point, since their sources
                            // may not have been read yet.
                            for (int j = 0; j < nsub; j++) subSourceNames[ss].Add(FileReader.ReadString(clsBribemexReader.ReadTypes.nextword));
                            src = ss;
                        }
                        else
                        {
                            string speciesName = FileReader.ReadString(clsBribemexReader.ReadTypes.nextword);
                            // Only species from this file are searched, not those already in
                            // SpeciesList.
                            ISpecies s = species[new ElementName(speciesName)];
                            if (s == null) throw new Exception("Unknown species " + speciesName + " of " + name);
                            src = NewSource(code, s);
                            // Values are read in the same field order that library_save wrote
                            // them.
                            foreach (FieldInfo f in SourceFields(src))
                            {
                                if (f.FieldType == typeof(float))
                                    f.SetValue(src, FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, f.Name, name));
                                else
                                    f.SetValue(src, FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, f.Name, name));
                            }
                        }
                        // Both kinds get their name and description after the kind-specific
                        // parsing.
                        src.Name = name;
                        src.Description = FileReader.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                        sources.Add(src.NameElement, src);
                    }
                    // The same sentinel check closes the source/sink section.
                    if (FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "section end indicator", "source/sink section") != -999)
                        return 1;

                    // Sub-sources may come after their super source in the file.
                    foreach (var super in subSourceNames)
                    {
                        // The lookups use only the sources read from this file, and an unknown
                        // name throws into the catch below. This way a sub-source can be listed
                        // before or after its super source.
                        foreach (string name in super.Value)
                        {
                            ITyped_Source sub = sources[new ElementName(name)];
                            if (sub == null) throw new Exception("Unknown sub-source " + name + " of " + super.Key.Name);
                            super.Key.SubSourceList.Add(sub);
                        }
                    }
                }
            }
            catch (Exception e)
            {
                // Only the exception's message is passed on, as an error of severity 2.
                clsProject.MessagePasser.RaiseError((int)ContamMessagePasser.Commands.error, e.Message);
                return 1;
            }

            // The lists are filled again rather than replaced, so that views bound to them follow.
            Description = description;
            // The clear and refill happen only after every check has passed, so a failed read
            // never leaves a half-filled list.
            SpeciesList.Clear();
            foreach (ISpecies s in species) SpeciesList.Add(s.NameElement, s);
            SourceElementList.Clear();
            foreach (ITyped_Source src in sources) SourceElementList.Add(src.NameElement, src);
            // Zero means success here, unlike the bool methods of the upgrader, which return true
            // on error.
            return 0;
        }
    }
}
