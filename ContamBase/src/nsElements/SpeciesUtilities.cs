/*
 * Maps a unit index from one concentration unit list to the matching index in another, using a
 * nested switch on the source type and then the target type. Each branch shifts a range of indexes
 * by a fixed offset and returns 0 where the index has no counterpart in the target list. Type
 * pairs with no case fall out of both switches and throw ArgumentException.
 */
using System;
using System.Linq;
using ContamBase.nsUnits;

namespace ContamBase.nsElements
{
    /// <summary>
    /// Contains miscellaneous functions used exclusively in the Elements namespace
    /// </summary>
    class SpeciesUtilities
    {
        /// <summary>
        /// Converts the input values from a unit/type in one system to a different system.
        /// </summary>
        /// <param name="fromType">The input concentration system</param>
        /// <param name="toType">The output concentration system</param>
        /// <param name="unit">The input unit</param>
        /// <returns>The output unit (If the unit is invalid, zero is returned)</returns>
        public static short ConvertConcUnits(UnitTypes fromType, UnitTypes toType, short unit)
        {
            // When the types are identical, the index is returned unchanged before any range
            // checks.
            if (fromType == toType) return unit;

            switch (fromType)
            {
                case UnitTypes.Concentration_MDP:
                    switch (toType)
                    {
                        case UnitTypes.Concentration_MD: return unit;
                        case UnitTypes.Concentration_MP:
                        case UnitTypes.Concentration_M:
                            // Indexes 3 to 6 exist only in the MDP list, so they map to zero; above 6
                            // the M and MP lists are the MDP list shifted down by four, e.g. 7 becomes 3.
                            if ((unit > 2) && (unit < 7)) return 0;
                            else if (unit > 6) return (short)(unit - 4);
                            else return unit;
                        // MDP to P: 7–25 shift down by six (7 becomes 1, 25 becomes 19), 40 and
                        // above shift down by twenty (40 becomes 20), and 0–6 and 26–39 return 0.
                        case UnitTypes.Concentration_P:
                            if ((unit == 0) || ((unit >= 1) && (unit <= 6)) || ((unit >= 26) && (unit <= 39))) return 0;
                            if ((unit > 6) && (unit < 26)) return (short)(unit - 6);
                            return (short)(unit - 20);
                        // MDP to N keeps only 7–25, shifted down by six. A negative unit matches
                        // none of these tests, reaches the break and ends in the exception.
                        case UnitTypes.Concentration_N:
                            if ((unit == 0) || ((unit >= 1) && (unit <= 6)) || (unit >= 26)) return 0;
                            if ((unit > 6) && (unit < 26)) return (short)(unit - 6);
                            break;
                        default: break;
                    }
                    break;
                case UnitTypes.Concentration_MP:
                    switch (toType)
                    {
                        // MP to MDP reverses the MDP to MP shift: indexes above 2 move up by four,
                        // so 3 becomes 7.
                        case UnitTypes.Concentration_MDP: if (unit > 2) return (short)(unit + 4);
                            else return unit;
                        case UnitTypes.Concentration_MD:
                            // MP indexes above 36 have no MD counterpart and map to 0. The rest
                            // shift up by four, as in the MDP case.
                            if (unit > 36) return 0;
                            if (unit > 2) return (short)(unit + 4);
                            else return unit;
                        case UnitTypes.Concentration_M:
                            if (unit > 36) return 0;
                            else return unit;
                        case UnitTypes.Concentration_P:
                            // MP to P: 3–21 shift down by two (3 becomes 1), 37 and above shift
                            // down by sixteen (37 becomes 21), and 0–2 and 22–36 return 0.
                            if (((unit > 21) && (unit <= 36)) || (unit < 3)) return 0;
                            if (unit > 36) return (short)(unit - 16);
                            else return (short)(unit - 2);
                        case UnitTypes.Concentration_N:
                            // MP to N keeps only 3–21, shifted down by two, and zeroes everything
                            // else.
                            if (((unit > 21) && (unit <= 36)) || ((unit < 3) || (unit > 36))) return 0;
                            return (short)(unit - 2);
                        default: break;
                    }
                    break;
                case UnitTypes.Concentration_MD:
                    switch (toType)
                    {
                        // MD and MDP use the same indexes, so this returns the unit as is. The MP
                        // and M cases below match the MDP branch.
                        case UnitTypes.Concentration_MDP: return unit;
                        case UnitTypes.Concentration_MP: //FALL THROUGH!!!
                        case UnitTypes.Concentration_M:
                            if ((unit > 2) && (unit < 7)) return 0;
                            else if (unit > 6) return (short)(unit - 4);
                            else return unit;
                        case UnitTypes.Concentration_P: //FALL THROUGH!!!
                        case UnitTypes.Concentration_N:
                            // MD to P or N keeps 7–26, shifted down by six (26 becomes 20).
                            // Anything below 7 or above 26 returns 0.
                            if ((unit < 7) || (unit > 26)) return 0;
                            return (short)(unit - 6);
                        default: break;
                    }
                    break;
                case UnitTypes.Concentration_M:
                    switch (toType)
                    {
                        case UnitTypes.Concentration_MDP: //FALL THROUGH!!!
                        case UnitTypes.Concentration_MD:
                            // M to MDP or MD inserts four slots: 0–2 stay the same, and 3 and
                            // above move up by four.
                            if (unit < 3) return unit;
                            else return (short)(unit + 4);
                        case UnitTypes.Concentration_MP: return unit;
                        case UnitTypes.Concentration_P://FALL THROUGH!!!
                        case UnitTypes.Concentration_N:
                            // M to P or N keeps 3–22, shifted down by two (22 becomes 20).
                            if ((unit < 3) || (unit > 22)) return 0;
                            else if (unit > 2) return (short)(unit - 2);
                            break;
                        default: break;
                    }
                    break;
                case UnitTypes.Concentration_P:
                    switch (toType)
                    {
                        // P to MDP: 0 stays 0, 1–19 move up by six (1 becomes 7), and 20 and above
                        // move up by twenty (20 becomes 40).
                        case UnitTypes.Concentration_MDP:
                            if (unit == 0) return 0;
                            if ((unit > 0) && (unit < 20)) return (short)(unit + 6);
                            return (short)(unit + 20);
                        case UnitTypes.Concentration_MP:
                            if (unit == 0) return 0;
                            // P to MP: 1–19 move up by two, and 20 and above move up by sixteen.
                            if ((unit > 0) && (unit < 20)) return (short)(unit + 2);
                            return (short)(unit + 16);
                        case UnitTypes.Concentration_MD:
                            // P to MD, and P to M below, map only 1–19. Everything else, including
                            // 0, returns 0.
                            if ((unit > 0) && (unit < 20)) return (short)(unit + 6);
                            return 0;
                        case UnitTypes.Concentration_M:
                            if ((unit > 0) && (unit < 20)) return (short)(unit + 2);
                            return 0;
                        case UnitTypes.Concentration_N:
                            // P to N keeps indexes below 20 unchanged and zeroes the rest.
                            if (unit < 20) return unit;
                            else return 0;
                        default: break;
                    }
                    break;
                case UnitTypes.Concentration_N:
                    switch (toType)
                    {
                        case UnitTypes.Concentration_MDP: //FALL THROUGH!!!
                        case UnitTypes.Concentration_MD:
                            // N to MDP or MD keeps 0 as 0 and moves every other index up by six. N
                            // to MP or M below moves them up by two.
                            if (unit == 0) return 0;
                            return (short)(unit + 6);
                        case UnitTypes.Concentration_MP://FALL THROUGH!!!
                        case UnitTypes.Concentration_M:
                            if (unit == 0) return 0;
                            return (short)(unit + 2);
                        case UnitTypes.Concentration_P:
                            return unit;
                        default: break;
                    }
                    break;
                default: break;
            }

            // Reached by type pairs with no case and by the inner break statements, so those
            // inputs raise an error instead of returning 0.
            throw new ArgumentException("Bad Concn Unit Type");
        }
    }
}
