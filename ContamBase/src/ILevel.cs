/*
 * Contract for a level in a stack linked through LevelAbove and LevelBelow. It holds the level's
 * icons, number and name, its Delht and Refht values with unit codes U_r and U_d, and a CreateNew
 * factory.
 */
using System;
using System.Collections.Generic;
using ContamBase.nsIcons;

namespace ContamBase
{
    public interface ILevel
    {
        List<clsIcon> Icons { get; }
        ILevel LevelAbove { get; set; }
        ILevel LevelBelow { get; set; }
        int nr { get; set; }
        string Name { get; set; }
        float Delht { get; set; }
        float Refht { get; set; }
        Int16 U_r { get; set; }
        Int16 U_d { get; set; }

        ILevel CreateNew();
    }
}
