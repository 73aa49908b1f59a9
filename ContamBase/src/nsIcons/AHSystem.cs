using ContamBase.nsElements;
using ContamBase.nsIcons;

namespace ContamBase.nsIcons
{
	/// <summary>
	/// Mainly used for rule building at this time
	/// </summary>
	public class AHSystem : BaseElement, System.IComparable<AHSystem>
	{
		// NOTE: these are indexes, not names!
		 public int zone_r;
		 /// <summary>
		 /// Index of a zone or path, not a name.
		 /// </summary>
		 public int zone_s;
		 public int path_r;
		 public int path_s;
		 public int path_x;

		/// <summary>
		/// Copy does not carry this field over.
		/// </summary>
		public int nr;

		public AHSystem(): base(ElementGroup.AHS)
		{ 
		}

		/// <summary>
		/// This will sort by name by default
		/// </summary>
		/// <returns>Integer that shows what order this system should be sorted</returns>
		int System.IComparable<AHSystem>.CompareTo(AHSystem ahs)
		{
			// Ordering is by name only, so two systems with the same name compare equal.
			return nsElements.BaseElement.CompareNames(this.Name, ahs.Name);
		}

		/// <summary>
		/// Copy leaves nr at its default.
		/// </summary>
		public AHSystem Copy()
		{
			AHSystem copy = new AHSystem();

			copy.Description = this.Description;
			copy.Name = this.Name;
			copy.path_r = this.path_r;
			copy.path_s = this.path_s;
			copy.path_x = this.path_x;
			copy.zone_r = this.zone_r;
			copy.zone_s = this.zone_s;

			return copy;
		}
	}
}
