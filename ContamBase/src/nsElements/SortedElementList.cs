using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;

namespace ContamBase.nsElements
{
    /// <summary>
    /// This class is used to sort elements.  It underpins the sorting of the icons.  
    /// Parallel key and value lists are kept, so items can be found by their key
    /// while the values stay sorted.
    /// 
    /// All that is really required from TKey is that it can be compared, as in a unique string.
    /// 
    /// The type TValue is what should be sorted.
    /// </summary>
    /// <typeparam name="TKey">The key used to find a particular item in TValue items</typeparam>
    /// <typeparam name="TValue">The class to keep organized in the sorted element list</typeparam>
    public class SortedElementList<TKey, TValue> : IEnumerable<TValue>
    {
        /// <summary>
        /// These are the backing data structures.  
        /// keyList contains TKeys, valueList contains the indentical 
        /// sorted values.
        /// </summary>
        private ObservableCollection<TValue> valueList;
        /// <summary>
        /// keyList and valueList are parallel: index i of one always pairs with index i of the
        /// other, so every insert and removal must touch both.
        /// </summary>
        private List<TKey> keyList;

        /// <summary>
        /// Default constructor
        /// </summary>
        public SortedElementList()
        {
            valueList = new ObservableCollection<TValue>();
            keyList = new List<TKey>();
        }

        #region IEnumerable
        public IEnumerator<TValue> GetEnumerator()
        {
            return valueList.GetEnumerator();
        }

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
        {
            return GetEnumerator();
        }
        #endregion

        /// <summary>
        /// Gets the item count for all lists
        /// </summary>
        public int Count
        {
            get { return valueList.Count; }
        }

        /// <summary>
        /// Searches key list for index of key
        /// </summary>
        /// <param name="key">The key to search for</param>
        /// <returns>Positional index of the key in the key list</returns>
        public int IndexOfKey(TKey key)
        {
           return keyList.IndexOf(key);
        }

        /// <summary>
        /// Add a key/value pair to the lists
        /// </summary>
        /// <param name="newKey">the key to use in the value list</param>
        /// <param name="newValue">the value that is inserted sorted in the value list</param>
        /// <returns> a false if the new value could be added (unique item) true if the item already exists in the list</returns>
        public bool Add(TKey newKey, TValue newValue)
        {
            // Default implementation compares the two items.
            Comparer<TValue> comp = Comparer<TValue>.Default;
            // Linear insertion keeps valueList ascending under Comparer<TValue>.Default; for a
            // type without a usable default comparison, Compare throws here.
            for (int index = 0; index < valueList.Count; index++)
            {
                TValue value = valueList[index];
                int result = comp.Compare(newValue, value);

                // if the new value is the same as the comparison, return true (don't need to add)
                if (result == 0)
                {
                    // An equal value is never added, even under a different key; the true result
                    // tells the caller nothing was added.
                    return true;
                }
                
                // If the new value is less than the current value, insert at that position.  
                // No need to search more, the list is sorted
                // and already contains items of lesser value (and they don't match).
                if (result < 0)
                {
                    valueList.Insert(index, newValue);
                    keyList.Insert(index, newKey);
                    return false;
                }

                // Otherwise, keep searching
            }

            // If neither '<' or '==', the new value goes at the end of the list
            valueList.Add(newValue);
            keyList.Add(newKey);
            return false;
        }

        public void Clear()
        {
           keyList.Clear();
           valueList.Clear();
        }

        /// <summary>
        /// Removes an item by key (name).
        /// </summary>
        /// <param name="Name">Search key</param>
        /// <returns>True if remove fails (could not find item)</returns>
        public bool Remove(TKey Name)
        {
            int index = IndexOfKey(Name);

            if (index == -1)
            {
                // The return sense is inverted: true means the key was not found and nothing was
                // removed.
                return true;
            }

            keyList.RemoveAt(index);
            valueList.RemoveAt(index);
            return false;
        }

        /// <summary>
        /// Determines if an item exists in the list by name
        /// </summary>
        /// <param name="Name"></param>
        /// <returns></returns>
        public bool ContainsName(TKey Name)
        {
            return IndexOfKey(Name) > -1;
        }

        /// <summary>
        /// Exposes the value list as an ObservableCollection for data bindings.
        /// </summary>
        public ObservableCollection<TValue> Values
        {
            get { return valueList; }
        }

        public virtual TValue this[TKey Name]
        {
            get
            {
                try
                {
                    int index;
                    index = IndexOfKey(Name);
                    // A missing key yields default(TValue), null for reference types, instead of
                    // throwing.
                    if (index < 0)
                    {
                        TValue rtn1 = default(TValue);
                        return rtn1;
                    }

                    return valueList[index];
                }

                catch
                {                  
                    TValue rtn = default(TValue);
                    return rtn;
                }
            }
        }

        public void RemoveAt(int Index)
        {
            keyList.RemoveAt(Index);
            valueList.RemoveAt(Index);
        }

        public TValue GetByNumber(int Number)
        {
            // Numbers are one-based: GetByNumber(1) returns the first value.
            return valueList[Number - 1];
        }
    }
}
