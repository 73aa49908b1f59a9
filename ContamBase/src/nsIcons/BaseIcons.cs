/*
 * Holds the data behind a junction or terminal icon in the network. This covers position, wind
 * settings, initial concentrations, references to shared elements and the latest simulation
 * results. The flags property packs the three wind booleans into a bit field and unpacks them
 * again. Copy makes a new junction in which initial concentrations and the filter are copied anew,
 * while the other referenced objects are shared with the original.
 */
using ContamBase.nsControls;
using ContamBase.nsElements;
using System.Collections.Generic;
using System.Xml.Serialization;

namespace ContamBase.nsIcons {
	//The data objects associated with network icons (nodes, source, etc.)

	//Junction data object
	public class Junction {
		public bool WIND;
		public bool WPC_P;
		public bool WPC_C;

		public float X, Y, relHt, T0, wPmod, wPset, wazm;
        public List<InitialConcentration> CC0;
		public WeekSchedule sched;
		public baseControl ctrl;
		public WindPressureProfile wpp;
		public Filter fltr;
        public KineticReaction kr;
		public Zone zn;
		public Duct dd;
		public ILevel ld;
		public float Ad, Af, Fdes, Ct, Cb, Cbmax, wPdsp;
		public byte icon;
		public float[] ConcentrationResults;
		public float TemperatureResult;
        public float DensityResult;
		public float PressureResult;
		public float PressureDiffResult;
		public float FlowResult;
		public short u_XY, u_Ht, u_T, u_dP, u_A, u_F;
        public Path.path_direction ddir;

		/// <summary>
		/// The directions a duct leaves a junction in.
		/// </summary>
		public enum term_dir { N, S, E, W }

		/// <summary>
		/// The enum values are explicit, so the stored codes are 0, 1 and 3.
		/// </summary>
		public enum jct_type
		{
			junction = 0,
			terminal = 1,
			terminalwithwind = 3,
		}

		public jct_type jtype;
		public bool bal;
		public int dnr;
		public short color;
		public short colorflg;
		public int afn_nr;
		public int afl_nr;
		public int aft_nr;
		public Path.path_direction fdir;
		public int nr;

		/// <summary>
		/// The bits are WIND = 0x1, WPC_P = 0x2 and WPC_C = 0x4. WIND plus WPC_C reads as 5, and
		/// setting 6 clears WIND and sets the other two. Higher bits are ignored when setting.
		/// </summary>
		public short flags
		{
			get
			{
				int flags = 0;
				if (this.WIND)
				{
					flags |= 0x1;
				}
				if (this.WPC_P)
				{
					flags |= 0x2;
				}
				if (this.WPC_C)
				{
					flags |= 0x4;
				}

				return (short)flags;
			}
            set
            {
                WIND = ((value & 0x1) > 0);
                WPC_P = ((value & 0x2) > 0);
                WPC_C = ((value & 0x4) > 0);
            }
		}

		public Junction()
		{
			Ad = 0;
			Af = (float)0.0314;
			Fdes = 0;
			relHt = 0;
			T0 = (float)284;
			X = 0;
			Y = 0;
			wPset = 0;
			wazm = 0;
            // CC0 starts as an empty list rather than null, so Copy can enumerate it without a
            // null check.
            CC0 = new List<InitialConcentration>();

			this.TemperatureResult = 0;
            this.DensityResult = 0;
			this.PressureResult = 0;
			this.PressureDiffResult = 0;
			this.FlowResult = 0;
		}


		/// <summary>
		/// The copy's result fields stay at their constructor values. The schedule, control, wind
		/// profile, kinetic reaction, zone, duct and level are shared by reference, so changes made
		/// to them through either junction are seen by both.
		/// </summary>
		public Junction Copy() {
			Junction j = new Junction();


			j.Ad = Ad;
			j.Af = Af;
			j.bal = bal;
			j.Cb = Cb;
			j.Cbmax = Cbmax;
            foreach (var item in this.CC0){
                j.CC0.Add(item.Copy());
            }
			j.color = color;
			j.Ct = Ct;
			j.ctrl = ctrl;
			j.dd = dd;
			j.ddir = ddir;
			j.Fdes = Fdes;
			j.fdir = fdir;
			// Assigning through the property carries all three wind bits at once.
			j.flags = flags;
            if (fltr != null)
            {
                j.fltr = fltr.Copy();
            }
			j.icon = icon;
			j.jtype = jtype;
            j.kr = kr;
			j.ld = ld;
			j.relHt = relHt;
			j.sched = sched;
			j.T0 = T0;
			j.u_A = u_A;
			j.u_XY = u_XY;
			j.wazm = wazm;
			j.wPdsp = wPdsp;
			j.wPmod = wPmod;
			j.wpp = wpp;
			j.wPset = wPset;
			j.X = X;
			j.Y = Y;
			j.zn = zn;
			j.u_A = u_A;
			j.u_dP = u_dP;
			j.u_F = u_F;
			j.u_Ht = u_Ht;
			j.u_T = u_T;
			j.u_XY = u_XY;

			return j;
		}
	}

    public class InitialConcentration
    {
        public float Conc;
        public ISpecies spcs;

        public InitialConcentration(ISpecies Spcs)
        {
            this.spcs = Spcs;
        }

        public InitialConcentration Copy()
        {
            // The species reference is shared, and only the concentration value is duplicated.
            InitialConcentration newInitConc = new InitialConcentration(spcs);
            newInitConc.Conc = this.Conc;
            
            return newInitConc;
        }
    }
}
