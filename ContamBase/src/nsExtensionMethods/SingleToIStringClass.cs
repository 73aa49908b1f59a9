/*
 * Formats a float with a format string under the invariant culture, regardless of user locale.
 */
using System;
using System.Globalization;

namespace ContamBase.nsExtensionMethods
{
	public static class SingleToIStringClass
	{
		public static string ToIString(this Single value, string format)
		{
			return value.ToString(format, CultureInfo.InvariantCulture);
		}
	}

}
