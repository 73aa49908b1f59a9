//CLSWINDDATARARY This class holds wind pressure profiles and coordinates splining operations

using System;
using System.Collections.Generic;
using System.IO; // file i/o support
using ContamBase.nsElements;
using ContamBase.nsExtensionMethods;
namespace ContamBase
{
    /// <summary>
    /// A class containing all of the data about the wind pressures
    /// </summary>
    public class clswinddatarary
    {
        #region Internals
        /// <summary>
        /// Profiles are kept sorted by name. Profile numbers used in the file and by the lookups
        /// are positions in this sorted order plus one.
        /// </summary>
        SortedElementList<ElementName, WindPressureProfile> WindPPList;
        #endregion

        #region constructor
        /// <summary>
        /// The constructor of the clswinddatarary
        /// </summary>
        public clswinddatarary()
        {   
            WindPPList = new SortedElementList<ElementName, WindPressureProfile>();
        }
        #endregion

        //Non Class Methods
        #region Include Methods (private)
        private int gauss1(double[,] a, double[] b, int neq)
        {
            int j, k;
            double suma;
            for (j = 1; j <= neq; j++)
            {
                for (int i = 1; i < j; i++)
                {
                    if (a[j, i] != 0.0)
                    {
                        // The stored diagonal is already inverted, so this multiply gives the
                        // elimination factor.
                        a[j, i] *= a[i, i];
                        for (k = i + 1; k <= neq; k++)
                        {
                            a[j, k] -= a[i, k] * a[j, i];
                        }
                    }
                }
                if (Math.Abs(a[j, j]) < float.Epsilon)
                {
                    if (a[j, j] == 0.0)
                    {
                        clsProject.MessagePasser.RaiseError(2, "Zero on the diagonal, row " + j.ToString());
                        return (1);
                    }
                    clsProject.MessagePasser.RaiseError(1, "Near zero on the diagonal, row " + j.ToString());
                }
                a[j, j] = 1.0 / a[j, j];
                suma = 0.0;
                for (k = 1; k < j; k++)
                {
                    suma += a[j, k] * b[k];
                }
                b[j] -= suma;
            }
            // The last unknown is complete after forward elimination; back substitution then runs
            // upward through row 1.
            b[neq] *= a[neq, neq];
            for (j = neq - 1; j != 0; j--)
            {
                suma = 0.0;
                for (k = j + 1; k <= neq; k++)
                {
                    suma += a[j, k] * b[k];
                }
                b[j] = (b[j] - suma) * a[j, j];
            }
            return (0);
        }
        /// <summary>
        /// Fits a periodic cubic spline through npts points whose last value must equal the first.
        /// Coefficients for each interval go into a (x, y, slope, half second derivative, cubic
        /// term). Returns 1 on success and 0 on failure.
        /// </summary>
        private int wp_ccspl(int npts, float[] x, float[] y, float[,] a)
        {
	        double midpt_old, midpt, hw, hs, dydx_ps;
            int npoly, kw, kp, k;
            double[,] asys = new double[npts, npts];
            double[] bsys = new double[npts];
	        /* computes cubic spline coefficients for a closed wind pressure profile
		        and places the values in the coefficient array */

	        /* first point equals last point, therefor # of polynomials equals
		        number of points minus 1 */
	        npoly=npts-1;
            // Needs at least three points. With npts = 3 there are 2 intervals, kw = 1 and kp = 0.
            kw=npoly-1;
            kp=kw-1;
	        if(kp< 0)
	        {
                clsProject.MessagePasser.RaiseError(2, "too few data points for spline");
                return (0);
	        }
            if (y[kw+1] != y[0])// not equal
            {
                clsProject.MessagePasser.RaiseError(2, "Wind pressure profile data is not periodic");
                return (0);
	        }
	        /* create system of linear equations, the unknown second derivative
	           at each of the interior points is returned in bsys */
	         /* load coefficients matrix for system of linear equations */

	        hw=x[kw]-x[kp];
	        hs=x[kw+1]-x[kw];
	        midpt_old=(y[kw]-y[kp])/hw;
	        midpt=(y[kw+1]-y[kw])/hs;
	        // The wrap-around row joins the last interval to the first, because the profile is
	        // closed.
	        asys[kw+1 , kw]=hw;
	        asys[kw+1 , kw+1]=2*(hw+hs);
	        asys[kw+1 , 1]=hs;
	        bsys[kw+1]=6*(midpt-midpt_old);
	             
	        hw=hs;
	        midpt_old=midpt;
	        hs=x[1]-x[0];
	        midpt=(y[1]-y[0])/hs;
	        asys[1, kw+1]=hw;
	        asys[1, 1]=2*(hw+hs);
	        asys[1, 2]=hs;
	        bsys[1]=6*(midpt-midpt_old);
	        for (k = 2; k < npoly; k++)
	        {
                midpt_old = midpt;
	            hw=hs;
	            hs=x[k] - x[k-1];
	            midpt=(y[k]-y[k-1])/hs;
	            asys[k , k-1]=hw;
	            asys[k , k]=2*(hw+hs);
	            asys[k , k+1]=hs;
	            bsys[k]=6*(midpt-midpt_old);
            }
        	
	        /* solve system of equations - second derivative at the end points
                is equal (assumes periodicity) */
	        if (gauss1(asys, bsys, kw+1) != 0) // unsuccessful
                return (0);

	        // Shifts the 1-based solution to 0-based. The end value repeats the start value to
	        // enforce periodicity.
	        for (k=1; k <= npoly; k++)
	        {
                bsys[k - 1] = bsys[k];
	        }
            bsys[kw + 1] = bsys[0];

	        /* store the coefficients of each interval */
	        for (k=0; k< npoly; k++)
	        {
	            hw=x[k+1]-x[k];
	            dydx_ps=(y[k+1]-y[k])/hw - (2*bsys[k]+bsys[k+1])*hw/6;
	            a[k,0]=x[k];
	            a[k,1]=y[k];
	            a[k,2]=(float)dydx_ps;     /* first derivative of wind pressure or velocity */
	            a[k,3]=(float)(.5*bsys[k]);/* second derivative */
	            a[k,4]=(float)((bsys[k+1]-bsys[k])/(6*hw)); // third derivative
                for (int j = 0; j < 5; j++)
                {
                    // Values below 1e-12 in magnitude are stored as exact zeros.
                    if (Math.Abs(a[k, j]) < 1.0E-12)
                        a[k, j] = 0.0f;
                }
            }
            a[kw + 1, 0] = x[kw + 1];
            a[kw + 1, 1] = y[kw + 1];
	        return 1;
            }
        /// <summary>
        /// Needs profile points at exactly 0, 90, 180, 270 and 360 degrees, each within 0.01, found
        /// in ascending order. Only then are the four cp terms filled and 1 returned. temp holds at
        /// most five values, so a sixth match would overflow it.
        /// </summary>
        private int wp_htrig(int npts, float[] x, float[] y, float[] cp)
        {
            int count = 0, j = 0, i;
            float angle;
            float[] temp = new float[5];

            angle = 0.0f;
            for (i = 0; i < npts; i++)
            {
                if (Math.Abs(x[i] - angle) < 1.0E-2)
                {
                    temp[j++] = y[i];
                    angle += 90.0f;
                    count++;
                }
            }
            if (count == 5)
            {
                cp[0] = temp[0] + temp[2];
                cp[1] = temp[0] - temp[2];
                cp[2] = temp[1] + temp[3];
                cp[3] = temp[1] - temp[3];
                return (1);
            }
            else
                return (0);
            }
        #endregion
        #region Properties (public get-only)
        public int NumberOfWPProfiles
        {
            get { return WindPPList.Count; }
        }
        #endregion

        #region Methods (public)

        #region IO methods
        /// <summary>
        /// Reads Wind Pressure Profiles from a Bribemex-reader object created from a PRJ file
        /// </summary>
        /// <param name="FileReader">The Bribemex-reader that is passing the .prj file data</param>
        public void wind_read(clsBribemexReader FileReader)
        {
            // Any earlier profiles are discarded before reading.
            WindPPList.Clear();

            int NumberOfWPProfiles, Index;
            WindPressureProfile TempWPProfile;
            
            NumberOfWPProfiles = FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "number of wind pressure profiles", "wind pressure profile data");
            for (int j = 1; j <= NumberOfWPProfiles; j++)
            {
                TempWPProfile = new WindPressureProfile();
                Index = FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "number", "wind pressure profile data");
                // A mismatch raises an error but reading continues.
                if (Index != j)
                {
                    clsProject.MessagePasser.RaiseError(2, "Wind number mis-match: " + j.ToString());
                }
                TempWPProfile.npts = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "number of points", "wind pressure profile data");
                TempWPProfile.type = FileReader.ReadShort(clsBribemexReader.ReadTypes.nextword, "type", "wind pressure profile data");
                TempWPProfile.Name = FileReader.ReadString(clsBribemexReader.ReadTypes.nextword);
                TempWPProfile.Description = FileReader.ReadString(clsBribemexReader.ReadTypes.allofnextline);
                for (int i = 0; i < TempWPProfile.npts; i++)
                {
                    TempWPProfile.azm[i] = FileReader.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline, "azimuth", "wind pressure profile data point data");
                    TempWPProfile.coef[i] = FileReader.ReadSingle(clsBribemexReader.ReadTypes.nextword, "coefficient", "wind pressure profile data point data");
                }
                // Pads unused azimuth slots through index 16 with 360. azm must hold at least 17
                // entries, and npts must not exceed 17.
                for (int i = TempWPProfile.npts; i <= 16; i++)
                {
                    TempWPProfile.azm[i] = 360.0f;
                }
                // Makes the last coefficient equal the first so the periodic spline check passes.
                // npts = 0 would index -1 and throw.
                TempWPProfile.coef[TempWPProfile.npts - 1] = TempWPProfile.coef[0];
                if (TempWPProfile.type == 2)
                {
                    //spline both way(?)
                    TempWPProfile.a = new float[TempWPProfile.npts, 5];
                    if (wp_ccspl(TempWPProfile.npts, TempWPProfile.azm_array, TempWPProfile.coef, TempWPProfile.a) == 0)
                    {
                        // If the spline fit fails, the profile falls back to piecewise linear
                        // (type 1).
                        TempWPProfile.type = 1;
                    }
                }// a three--point harmonic trigonometric function expansion
                else if (TempWPProfile.type == 3)
                {
                    TempWPProfile.cp = new float[4];
                    if (wp_htrig(TempWPProfile.npts, TempWPProfile.azm_array, TempWPProfile.coef, TempWPProfile.cp) == 0)
                    {
                        TempWPProfile.type = 1;
                    }
                }
                else
                    TempWPProfile.type = 1; //piecewise linear estimation
                //Add it to the List
                WindPPList.Add(TempWPProfile.NameElement, TempWPProfile);
            }//for (int j = 0; j < NumberOfWPProfiles; j++)
            // The section must end with -999.
            if (FileReader.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline, "section end indicator", "wind pressure profile section") != -999 )
            {
                clsProject.MessagePasser.RaiseError(2, "PRJ read error; see LOG file");
            }
        }

        /// <summary>
        /// Saves Out the Wind Pressure profile information
        /// </summary>
        /// <param name="SWriter">The StreamWriter that will create this section of the .prj file</param>
        public void wind_save(StreamWriter SWriter)
        {
            SWriter.WriteLine("{0} {1}", WindPPList.Count, "! wind pressure profiles:");
            WindPressureProfile TempWPProfile;
            for (int j = 0; j < WindPPList.Count; j++)
            {
                TempWPProfile = WindPPList.Values[j];

                // Writes the name and the description on separate lines, matching the layout
                // wind_read expects.
                SWriter.WriteLine("{0} {1} {2} {3}{4}", j+1, TempWPProfile.npts, TempWPProfile.type, TempWPProfile.Name + Environment.NewLine, TempWPProfile.Description);
                for (int i = 0; i < TempWPProfile.npts; i++)
                {
                    SWriter.WriteLine(" {0} {1}", TempWPProfile.azm[i].ToIG6String(),TempWPProfile.coef[i].ToIG6String());
                }
            }
            SWriter.WriteLine("{0}", -999);
        }
        #endregion   
        
        /// <summary>
        /// Gets the indicated wind profile by its index.
        /// Note that for this particular class, the index isn't zero-based, as it is zero-based for all of the other element classes.
        /// </summary>
        /// <param name="number">The 1-based index</param>
        /// <returns>A WindPressureProfile</returns>
        public WindPressureProfile GetWPProfileByNumber(int number)
        {
            // Throws if number is out of range, including 0.
            return WindPPList.Values[number - 1];
        }
        public int GetWPProfileNumberByName(string name)
        {
            // An unknown name gives IndexOfKey -1, so this returns 0.
            return WindPPList.IndexOfKey(new ElementName(name)) + 1;
        }
        public WindPressureProfile GetWPProfileByName(string name)
        {
            return WindPPList[new ElementName(name)];
        }
        #endregion
    }
}
