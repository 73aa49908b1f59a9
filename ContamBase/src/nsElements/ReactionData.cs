namespace ContamBase.nsElements
{
	public  class ReactionData
	{
		public ISpecies product;
		public ISpecies source;
		public float ReactionCoefficient;

		/// <summary>
		/// The species references are shared, not cloned.
		/// </summary>
		public ReactionData(ISpecies Product, ISpecies Source, float Coefficient)
		{
			this.product = Product;
			this.source = Source;
			this.ReactionCoefficient = Coefficient;
		}

		// We don't want them to initialize themselves because they would have null data.
		private ReactionData()
		{

		}

		public ReactionData Copy()
		{
			// Uses the private constructor and then fills every field, so no half-built instance
			// leaves this method.
			ReactionData copy = new ReactionData();

			copy.product = this.product;
			copy.ReactionCoefficient = this.ReactionCoefficient;
			copy.source = this.source;

			return copy;
		}
	}
}
