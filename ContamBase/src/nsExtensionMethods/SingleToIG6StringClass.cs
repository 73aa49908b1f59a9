using System.Windows;
using System.Windows.Controls;
using System.Windows.Forms;

namespace ContamBase.nsExtensionMethods
{
    /// <summary>
    /// This is an extension method to write floats as invariant strings
    /// with six significant digits
    /// </summary>
    public static class SingleToIG6StringClass
    {
        public static string ToIG6String(this float value)
        {
            // "g6" keeps at most six significant digits and the invariant culture always writes a
            // period as the decimal separator, so output does not depend on the machine locale.
            return value.ToString("g6", System.Globalization.CultureInfo.InvariantCulture);
        }
    }
}
