/*
 * Pairs a species with a float loading; Copy makes a new record that holds the same Species and
 * the same loading.
 */
using ContamBase.nsElements;

namespace ContamBase.nsIcons
{
	public class IndividualFilterLoading
	{
		public ISpecies Species;
		public float iload;

		public IndividualFilterLoading Copy()
		{
			IndividualFilterLoading copy = new IndividualFilterLoading();
			copy.iload = this.iload;
			copy.Species = this.Species;
			return copy;
		}
	}
}
