using System;
using System.Collections.Generic;
using System.Collections;

namespace ContamBase.nsIcons
{
    public class IconList<T> : IEnumerable<T>
    {
        /// <summary>
        /// This gets the item in the dictionary at a particular index 
        /// </summary>
        /// <param name="Number">The index in which to fetch the element</param>
        public virtual T this[int Number]
        {
            get
            {
                // Any failed lookup, such as a missing or deleted number, returns default(T)
                // instead of throwing.
                try { return this.iList[Number]; }
                catch { return default(T); }
            }
        }
        /// <summary>
        /// This deletes a specific item in the iList
        /// </summary>
        /// <param name="item">The item which to delete</param>
        public bool DeleteItem(T item)
        {
            if (this.iList.ContainsValue(item))
            {
                foreach (int index in this.iList.Keys)
                {
                    if (this.iList[index].Equals(item))
                    {
                        // Returns false once the item is removed; a value not found returns true.
                        // The return also ends the loop before the dictionary is modified during
                        // enumeration.
                        return (!this.iList.Remove(index)); //break out
                    }
                }
            }
            return true;
        }

        /// <summary>
        /// This adds an item to the element list
        /// </summary>
        /// <param name="item">The item which to add</param>
        public int Add(T item)
        {
            // Numbers only ever increase, so numbers of deleted items are never reused. Example:
            // after adding three items and deleting the second, the next add returns 4.
            this.iList.Add(++this.maxNumber, item);
            return this.maxNumber;
        }

        /// <summary>
        /// Returns a count of the number of items
        /// </summary>
        public int Count
        {
            // This is the highest number ever given out, not the number of stored items; it does
            // not drop after a delete and is not reset by Clear.
            get { return this.maxNumber; }
        }

        /// <summary>
        /// This gets the element number associated with an item
        /// </summary>
        /// <param name="item"> The item to get the number for</param>
        /// <returns>The id number associated with the item input</returns>
        public int GetItemNumber(T item)
        {
            if (this.iList.ContainsValue(item))
            {
                foreach (int index in this.iList.Keys)
                {
                    if (iList[index].Equals(item))
                    {
                        return index;
                    }
                }
            }
            return -1;
        }

        /// <summary>
        /// This method removes an element by it's id number
        /// </summary>
        /// <param name="Number">The element's id number</param>
        public bool RemoveItemByNumber(int Number)
        {
            return this.iList.Remove(Number);
        }
        /// <summary>
        /// Replaces an item in the index specified with a new item
        /// </summary>
        /// <param name="Number">The index in which to replace the item at</param>
        /// <param name="item">The item which we wish to replace the old one with</param>
        public void ReplaceItem(int Number, T item)
        {
            // The indexer also inserts when the number is not present yet, and it does not raise
            // maxNumber.
            this.iList[Number] = item;
        }
        /// <summary>
        /// This clears the entire base list
        /// </summary>
        public void Clear()
        {
            this.iList.Clear();
        }

        public IEnumerator<T> GetEnumerator()
        {
            // Enumeration follows the dictionary's value order.
            return (IEnumerator<T>)this.iList.Values.GetEnumerator();
        }

        IEnumerator IEnumerable.GetEnumerator()
        {
            return GetEnumerator();
        }

        #region PrivateData
        private Dictionary<int, T> iList;
        private int maxNumber;
        #endregion

        /// <summary>
        /// This is the constructor for the element list, the default id number is one.
        /// </summary>
        public IconList()
        {
            this.iList = new Dictionary<int, T>();
            this.maxNumber = 0;
        }
    }
}
