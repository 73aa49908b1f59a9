using System;

namespace ContamBase.nsElements
{
    /// <summary>
    /// Represents the pressure profile for external surfaces
    /// </summary>
    public class WindPressureProfile : BaseElement, IComparable<WindPressureProfile>
    {
        /// <summary>
        /// These should probably be lists, but we'll keep them as even size now.
        /// </summary>
        public float[] azm;
        public float[] coef;
        /// <summary>
        /// Only the first npts entries of azm and coef are in use; both arrays hold 17.
        /// </summary>
        public short npts;
        public short type;
        public float[,] a;
        public float[] cp;

        #region Constructor

        public WindPressureProfile()
            : base(ElementGroup.WPP)
        {
            azm = new float[17];
            coef = new float[17];
        }

        #endregion // Constructor

        /// <summary>
        /// Finds a coefficient "coef" based on the position "azm" in the list.
        /// </summary>
        /// <param name="angle"></param>
        /// <returns></returns>
        public float FindCoefByAngle(int angle)
        {
            // Angles are ALWAYS whole values, so the equals must be exact.
            for (int i = 0; i < npts; i++)
            {
                // A missing angle returns 0 rather than signalling absence.
                if (azm[i] == angle)
                {
                    return coef[i];
                }
            }

            return 0F;
        }

        #region Properties
        /// <summary>
        /// Returns an array of floats for the angle list
        /// </summary>
        public float[] azm_array
        {
            get
            {
                int i;

                float[] rtn = new float[17];
                for (i = 0; i < 17; i++)
                {
                    rtn[i] = azm[i];
                }

                return rtn;
            }
        }
        #endregion

        #region IComparable<WindPressureProfile> Members

        int IComparable<WindPressureProfile>.CompareTo(WindPressureProfile wpp)
        {
            return BaseElement.CompareNames(this.Name, wpp.Name);
        }

        #endregion

        public WindPressureProfile Copy()
        {
           WindPressureProfile profile = new WindPressureProfile();
           profile.npts = this.npts;
           profile.type = this.type;
           profile.Name = this.Name;
           profile.Description = this.Description;

           for(int i=0;i<npts;i++)
           {
              profile.coef[i] = this.coef[i];
              profile.azm[i] = this.azm[i];
           }

           // Type 2 profiles carry npts rows of five in a, and type 3 carry four values in cp;
           // other types copy neither.
           if(type == 2)
           {
              profile.a = new float[npts, 5];
              for(int i=0;i<npts;i++)
              {
                 for(int j=0;j<5;j++)
                 {
                    profile.a[i, j] = this.a[i,j];
                 }
              }
           }
           else if(type == 3)
           {
              profile.cp = new float[4];
               for(int i=0;i<4;i++)
               {
                  profile.cp[i] = this.cp[i];
               }
           }

           return profile;
        }
    }
}
