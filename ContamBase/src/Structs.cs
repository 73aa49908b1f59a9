/*
 * Two value-type records, LOCDAT and PLDDATA, made of float, Int16, int and string fields with no
 * behavior. Because they are structs, assignment copies the whole record, so changing the copy
 * leaves the original as it was.
 */
using System;

namespace ContamBase
{
    public struct LOCDAT
    {
        public float sinL;
        public float cosL;
        public float latd;
        public float lgtd;
        public float merid;
        public float tznr;
        public float altd;
        public float Tgrnd;
        public Int16 utg;
        public Int16 u_a;
    }

    public struct PLDDATA
    {
        public string EWCfile;
        public string WPCfile;
        public string WPCdesc;
        public float X0;
        public float Y0;
        public float Z0;
        public float angle;
        public float epsSpcs;
        public float epsPath;
        public int tShift;
        public int tstep;
        public Int16 dStart;
        public Int16 dEnd;
        public int nspcs;
        public int npath;
        public Int16 u_XYZ;
    }
}
