using System;
using System.Collections.Generic;
using System.Collections;

namespace ContamBase
{
    /// <summary>
    /// Storeys are chained through each ILevel's LevelAbove and LevelBelow links, from bottom to
    /// top. Only the add and remove methods keep count in step.
    /// </summary>
    public class LevelLinkedList : IEnumerable<ILevel>
    {
        int count;

        ILevel bottom;

        public ILevel Bottom
        {
            get { return bottom; }
        }

        ILevel top;

        public ILevel Top
        {
            get { return top; }
        }

        /// <summary>
        /// Untyped default constructor
        /// </summary>
        public LevelLinkedList()
        {
            bottom = top = null;
            count = 0;
        }

        public int Count
        {
            get { return count; }
        }

        /// <summary>
        /// Get the level number of a selected level
        /// </summary>
        /// <param name="Level">The level to be number</param>
        /// <returns>Level number, zero (0) if not found.</returns>
        public int GetLevelNumber(ILevel Level)
        {
            // Numbers start at 1 at the bottom storey, and 0 means the level is not in this list.
            int count = 0;
            for (ILevel e = bottom; e != null; e = e.LevelAbove)
            {
                count++;
                if (e == Level) return count;
            }
            return 0;
        }

        /// <summary>
        /// Get a level by the level number
        /// </summary>
        /// <param name="number">The level number</param>
        /// <returns>The level, null if not found</returns>
        public ILevel GetLevelByNumber(int number)
        {
            // A number below 1 never matches, so it returns null.
            int count = 0;
            for (ILevel e = bottom; e != null; e = e.LevelAbove)
            {
                count++;
                if (count == number) return e;
            }
            return null;
        }

        /// <summary>
        /// Add a level to the bootom of the building (lowest in height of any other story)
        /// </summary>
        /// <param name="NewLevel">Level to add</param>
        public void AddToBottomOfBuilding(ILevel NewLevel)
        {
            // NewLevel is expected to arrive unlinked, because its LevelBelow is left as it is.
            if (bottom != null)
            {
                bottom.LevelBelow = NewLevel;
                NewLevel.LevelAbove = bottom;
                bottom = NewLevel;
            }
            else
            {
                // In an empty list the single level is both ends.
                top = bottom = NewLevel;
            }
            count++;
        }

       /// <summary>
       /// Add a story to the top of the building (above any other story)
       /// </summary>
       /// <param name="NewLevel">The level to be added</param>
        public void AddToTopOfBuilding(ILevel NewLevel)
        {
            // NewLevel is expected to arrive unlinked, because its LevelAbove is left as it is.
            if (top != null)
            {
                top.LevelAbove = NewLevel;
                NewLevel.LevelBelow = top;
                top = NewLevel;
            }
            else
            {
                top = bottom = NewLevel;
            }
            count++;
        }


        /// <summary>
        /// Add a story above another story
        /// </summary>
        /// <param name="NewLevel">The level to add</param>
        /// <param name="ReferenceLevel">The level for which you are adding a new level above</param>
        public void AddAboveLevel(ILevel NewLevel, ILevel ReferenceLevel)
        {
            // ReferenceLevel must already belong to this list, which is not checked. Its old
            // LevelAbove is read here before line 1103 overwrites it.
            NewLevel.LevelAbove = ReferenceLevel.LevelAbove;
            NewLevel.LevelBelow = ReferenceLevel;
            if (ReferenceLevel.LevelAbove != null) ReferenceLevel.LevelAbove.LevelBelow = NewLevel;
            else top = NewLevel;
            ReferenceLevel.LevelAbove = NewLevel;
            count++;
        }

        /// <summary>
        /// Add a story below another story
        /// </summary>
        /// <param name="NewLevel">The level to add</param>
        /// <param name="ReferenceLevel">The level for which you are adding a new level below</param>
        public void AddBelowLevel(ILevel NewLevel, ILevel ReferenceLevel)
        {
            // ReferenceLevel must already belong to this list. Its old LevelBelow is read before
            // line 1118 replaces it.
            NewLevel.LevelAbove = ReferenceLevel;
            NewLevel.LevelBelow = ReferenceLevel.LevelBelow;
            if (ReferenceLevel.LevelBelow != null) ReferenceLevel.LevelBelow.LevelAbove = NewLevel;
            else bottom = NewLevel;
            ReferenceLevel.LevelBelow = NewLevel;
            count++;
        }

        /// <summary>
        /// Remove, from the building layout, a story
        /// </summary>
        /// <param name="Level">The level to remove</param>
        /// <returns>False if removed, true if it did not exist.</returns>
        public bool RemoveLevel(ILevel Level)
        {
            // The walk confirms membership first, so a level from another list leaves this one
            // unchanged.
            for (ILevel e = bottom; e != null; e = e.LevelAbove)
            {
                if (e == Level)
                {
                    // The ends are moved before splicing, and the removed level keeps its own
                    // neighbour links.
                    if (e == top) top = e.LevelBelow;
                    if (e == bottom) bottom = e.LevelAbove;
                    if (Level.LevelAbove != null) Level.LevelAbove.LevelBelow = Level.LevelBelow;
                    if (Level.LevelBelow != null) Level.LevelBelow.LevelAbove = Level.LevelAbove;
                    count--;
                    // The return value is inverted: false means the level was removed.
                    return false;
                }
            }
            return true;
        }

        /// <summary>
        /// Get the level Node that contains the
        /// </summary>
        /// <param name="Name">The name of the level you want to extract</param>
        /// <returns>The named level</returns>
        public ILevel GetLevelByName(string Name)
        {
            for (ILevel e = bottom; e != null; e = e.LevelAbove)
            {
                if (e.Name == Name)
                    return e;
            }
            return null;
        }

        /// <summary>
        /// Get all of the level names
        /// </summary>
        /// <returns>The names of all levels in the problem</returns>
        public List<String> LevelNames()
        {
            List<String> names = new List<String>();
            for (ILevel e = bottom; e != null; e = e.LevelAbove)
            {
                names.Add(e.Name);
            }
            return names;
        }

        /// <summary>
        /// Erases all stories from the level list
        /// </summary>
        internal void Clear()
        {
            // Walking down from the top clears both links of each level, so no storey keeps
            // references to its old neighbours.
            while (top != null)
            {
                top = top.LevelBelow;
                if (top != null)
                {
                    top.LevelAbove.LevelBelow = null;
                    top.LevelAbove = null;
                }
            }
            bottom = null;
            count = 0;
        }

        /// <summary>
        /// Indexer for numbers.
        /// </summary>
        /// <param name="Number">Story number from the bottom of the building, starting at 1.</param>
        /// <returns>The level assoicated with teh number</returns>
        public ILevel this[int Number]
        {
            get
            {
                // Numbers are 1-based. A Number of 0 or less skips the loop and returns the bottom
                // storey, which is null when the list is empty.
                if (Number > count) return null;
                ILevel temp = bottom;
                for (int i = 1; i < Number; i++)
                {
                    temp = temp.LevelAbove;
                }
                return temp;
            }
        }

        #region IEnumerable<Level> Members

        public IEnumerator<ILevel> GetEnumerator()
        {
            // Enumeration runs from the bottom storey upward.
            return new LevelListEnumerator(Bottom);
        }

        #endregion

        #region IEnumerable Members

        IEnumerator IEnumerable.GetEnumerator()
        {
            return new LevelListEnumerator(Bottom);
        }

        #endregion

    }
}
