using ContamBase.nsExtensionMethods;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// Formats the values the view models show: six significant digits in the invariant
    /// culture, which they parse back.
    /// </summary>
    public static class NumberFormater
    {
        public static string Format(double Value)
        {
            return Value.ToIG6String();
        }
    }
}
