/*
 * One fan data point: three float values, mF, dP and rP, each paired with an Int16 unit code, plus
 * a member-by-member Copy.
 */
using System;
using System.Linq;

namespace ContamBase.nsElements.nsAirflowElements
{
    public class fan_pt
    {
        public float mF;
        public Int16 u_mf;
        public float dP; // don't use pressure here for possibility of using data from a manufacturer's specs (like F vs Pres)
        public Int16 u_dp;
        public float rP;
        public Int16 u_rp;

        /// <summary>
        /// All three values start at zero, and the unit codes keep the Int16 default of 0.
        /// </summary>
        public fan_pt()
        {
            mF = 0f;
            dP = 0f;
            rP = 0f;
        }

        public fan_pt(float _mF, float _dP, float _rP, Int16 u_mf, Int16 u_dp, Int16 u_rp)
        {
            this.mF = _mF;
            this.dP = _dP;
            this.rP = _rP;
            this.u_mf = u_mf;
            this.u_dp = u_dp;
            this.u_rp = u_rp;
        }

        /// <summary>
        /// All six fields are value types, so the copy holds its own values and shares nothing with
        /// this point.
        /// </summary>
        public fan_pt Copy()
        {
            fan_pt d = new fan_pt();
            d.dP = this.dP;
            d.mF = this.mF;
            d.rP = this.rP;
            d.u_dp = this.u_dp;
            d.u_mf = this.u_mf;
            d.u_rp = this.u_rp;
            return d;
        }

    }
}
