/*
 * Extension methods that turn a double into text with invariant culture formatting, so output does
 * not depend on the machine's regional settings.
 */
namespace ContamBase.nsExtensionMethods
{
    public static class DoubleToIStringClass
    {
        public static string ToIGtring(this double value, string format)
        {
            return value.ToString(format, System.Globalization.CultureInfo.InvariantCulture);
        }

        /// <summary>
        /// Six significant digits, as SingleToIG6StringClass writes floats.
        /// </summary>
        public static string ToIG6String(this double value)
        {
            return value.ToIGtring("g6");
        }

    }
}
