/*
 * Pairs a linkType with a number, both fixed by the constructor and exposed read-only, plus a
 * writable Checked flag.
 */
using System;

namespace ContamBase
{
    public class LinkNode
    {
        linkType myType;
        int myNumber;
        /// <summary>
        /// Starts false and is the only member callers can change.
        /// </summary>
        public bool Checked;

        public linkType Type
        {
            get { return myType; }
        }

        public int Number
        {
            get { return myNumber; }
        }

        public LinkNode(linkType type, int number)
        {
            myType = type;
            myNumber = number;
        }
    }
}
