namespace ContamBase.nsElements.nsSourceSinkElements
{
    /// <summary>
    /// A source/sink element of one model type. csse_name is the element's short type code,
    /// model_name the name of its model, both in enumSourceType order.
    /// </summary>
    public abstract class Typed_Source : BaseElement
    {
        private static readonly string[] csseNames = { "bld", "brs", "css", "cut", "eds", "prs", "dvs", "drs", "plm", "pkm", "sup", "dvr" };
        private static readonly string[] modelNames = { "Boundary Layer Diffusion", "Burst", "Constant Coefficient", "Cutoff Concentration",
            "Decaying", "Pressure Driven", "Deposition Velocity", "Deposition Rate", "NRCC Power Law", "NRCC Peak", "Super", "Deposition and Resuspension" };
        private readonly enumSourceType source_type;

        protected Typed_Source(enumSourceType Type)
            : base(ElementGroup.Sources)
        {
            this.source_type = Type;
        }

        public enumSourceType Source_Type
        {
            get { return source_type; }
        }

        public string csse_name
        {
            get { return csseNames[(int)source_type]; }
        }

        public string model_name
        {
            get { return modelNames[(int)source_type]; }
        }

        public int CompareTo(ITyped_Source other)
        {
            return CompareNames(Name, other.Name);
        }
    }

    /// <summary>
    /// A source/sink element of a single species.
    /// </summary>
    public abstract class Simple_Source : Typed_Source
    {
        protected Simple_Source(ISpecies Species, enumSourceType Type)
            : base(Type)
        {
            this.Species = Species;
        }

        public ISpecies Species { get; set; }
    }
}
