/*
 * Represents a curve-based airflow element as paired X and Y value lists with unit codes; the
 * constructor sets the element type to a base offset plus the curve type, and ducts use a
 * different offset and icon and get a duct_info.
 */
using System.Collections.Generic;

namespace ContamBase.nsElements.nsAirflowElements
{
    public class cs_afe : typed_afe
    {
        private const int CurveTypeOffset = 24;
        private const int DuctCurveTypeOffset = 38;

        public short u_x; // X units
        public short u_y; // Y units
        public List<float> X;
        public List<float> Y;
        public duct_info dd;
        public cs_afe(short csftype, bool duct) :
            base("", "", 23, (enumAfe_type)(CurveTypeOffset + csftype))
        {
            X = new List<float>();
            Y = new List<float>();
            if (duct)
            {
                icon = 155;
                Afe_Type = (enumAfe_type)(DuctCurveTypeOffset + csftype);
                dd = new duct_info();
            }

        }

        public cs_afe Copy()
        {
            // Recovers the curve type by subtracting the offset that matches whether dd is set, so
            // duct type 40 gives 2, then copies the fields and each point into new lists.
            cs_afe clone = new cs_afe((short)((int)afeType - ((this.dd == null) ? CurveTypeOffset : DuctCurveTypeOffset)), (this.dd == null) ? false : true);
            if (dd != null)
                clone.dd = dd.Copy();
            clone.Description = Description;
            clone.icon = icon;
            clone.Name = Name;
            clone.u_x = u_x;
            clone.u_y = u_y;
            foreach (float fX in X)
            {
                float newfX = fX;
                clone.X.Add(newfX);
            }
            foreach (float fY in Y)
            {
                float newfY = fY;
                clone.Y.Add(newfY);
            }
            return clone;
        }

    }
}
