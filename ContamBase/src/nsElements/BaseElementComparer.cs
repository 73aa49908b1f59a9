using System;
using System.Collections.Generic;

namespace ContamBase.nsElements
{
    /// <summary>
    /// Compare two BaseElement's Names for ordering purposes. 
    /// </summary>
    public class BaseElementComparer : IComparer<string>
    {
        #region IComparer<string> Members

        /// <summary>
        /// Compare two BaseElement's Names for ordering purposes.  
        /// Characters are compared one by one; when one name is the 
        /// start of the other, the shorter name comes first.
        /// </summary>
        /// <param name="x"></param>
        /// <param name="y"></param>
        /// <returns></returns>
        int IComparer<string>.Compare(string x, string y)
        {
            // Only the shared prefix is compared, so neither index can run past the end of the
            // shorter name.
            var minLen = x.Length > y.Length ? y.Length : x.Length;

            for (var i = 0; i < minLen; i++)
            {
                // Characters are compared by UTF-16 code value, so the order is case-sensitive and
                // ignores culture: "B" (66) sorts before "a" (97).
                if (Convert.ToInt32(x[i]) > Convert.ToInt32(y[i]))
                    return 1;

                if (Convert.ToInt32(x[i]) < Convert.ToInt32(y[i]))
                    return -1;
            }

            // The whole shared prefix matched, so the shorter name comes first: "Ab" before "Abc".
            if (x.Length == y.Length)
                return 0;

            if (x.Length > y.Length)
                return 1;

            return -1;

        }

        #endregion
    }
}
