/*
 * Groups one WRES_DAT record, ZRES_DAT and FRES_DAT lists, and a two-dimensional Concentrations
 * array as public fields.
 */
using System.Collections.Generic;

namespace ContamBase
{
    public class AllCurrentData
    {
        public WRES_DAT wdat;
        public System.Collections.Generic.List<ZRES_DAT> zdat;
        public System.Collections.Generic.List<FRES_DAT> fdat;
        public float[,] Concentrations;
    }
}
