using System;
using System.Collections.Generic;
using System.Linq;
using ContamBase.nsElements;
using ContamBase.nsControls;

namespace ContamBase.nsIcons
{
    #region ZONE
    /// <summary>
    /// ZONE
    /// </summary>
    /// <remarks>
    /// moved from src/defn2.h
    /// </remarks>
    public class Zone
    {
        #region General Properties
        /// <summary>
        /// Variable Pressure
        /// </summary>
        public bool VAR_P;
        /// <summary>
        /// Variable Concentration
        /// </summary>
        public bool VAR_C;
        /// <summary>
        /// Variable Temperature
        /// </summary>
        public bool VAR_T;

        public bool SYS_N;
        public bool UNCZN;
        public bool CFDZN;
        /// <summary>
        /// The volume of the zone in ft^3
        /// </summary>
        public float Vol;
        /// <summary>
        /// The Zone temperature
        /// </summary>
        public float T0;
        /// <summary>
        /// The Zone Pressure
        /// </summary>
        public float P0;
        /// <summary>
        /// The time schedule
        /// </summary>
        public WeekSchedule sched;
        /// <summary>
        /// The controller of this zone
        /// </summary>
        public baseControl ctrl;
        /// <summary>
        /// The Kinetic Reaction
        /// </summary>
        public KineticReaction kinr;
        /// <summary>
        /// The floor
        /// </summary>
        public ILevel pld;
        #endregion

        #region Reporting
        /// <summary>
        /// A starting X Coordinate
        /// </summary>
        public float X1;
        /// <summary>
        /// The starting Y Coordinate
        /// </summary>
        public float Y1;
        /// <summary>
        /// The height of the starting zone
        /// </summary>
        public float H1;
        /// <summary>
        /// The end x coordingate
        /// </summary>
        public float X2;
        /// <summary>
        /// The end Y coordinate
        /// </summary>
        public float Y2;
        /// <summary>
        /// The end Height
        /// </summary>
        public float H2;
        /// <summary>
        /// The Cell Size if this zone is part of a cfd network
        /// </summary>
        public float celldx;
        /// <summary>
        /// Use Axial Dispersion? (IncludeAxial)
        /// </summary>
        public float axialD;
        /// <summary>
        /// The Cell Direction
        /// </summary>
        public Int16 cdaxis;
        /// <summary>
        /// The number of the color
        /// </summary>
        public Int16 color;
        /// <summary>
        /// A linked list of Concentrations that this zone is initialized with.
        /// </summary>
        public List<InitialConcentration> CC0;
        /// <summary>
        /// The Age threshold value for the age tracer gas sources.
        /// </summary>
        public float age;
        /// <summary>
        /// The original afn number of this zone
        /// </summary>
        public int afn_nr;
        /// <summary>
        /// The name of the zone
        /// </summary>
        public string name;
        /// <summary>
        /// The Pointers from afn_nr to cfd grid data. First six chars of name in cfd data file)
        /// </summary>
        public string cfd_pname;
        /// <summary>
        /// The pressure result. Set in listz.
        /// </summary>
        public float PressureResult;
        /// <summary>
        /// The temperature result. Set in listz.
        /// </summary>
        public float TemperatureResult;
        /// <summary>
        /// The Density result. Set in listz.
        /// </summary>
        public float DensityResult;
        /// <summary>
        /// The Concentration Results. Set in listz.
        /// </summary>
        public float[] ConcentrationResults;
        /// <summary>
        /// The number of CFD Cells
        /// </summary>
        public int numberOfCells;
        /// <summary>
        /// The Data of each CFD cell
        /// </summary>
        public float[] cellData;
        #endregion

        #region Units
        /// <summary>
        /// The unit of the height
        /// </summary>
        public Int16 u_Ht;
        /// <summary>
        /// The unit of the volume
        /// </summary>
        public Int16 u_V;
        /// <summary>
        /// The unit of temperature
        /// </summary>
        public Int16 u_T;
        /// <summary>
        /// The unit of pressure
        /// </summary>
        public Int16 u_P;
        /// <summary>
        /// The unit of axial dispersion (an area)
        /// </summary>
        public Int16 u_aD;
        /// <summary>
        /// The unit of length
        /// </summary>
        public Int16 u_L;
        #endregion

        #region Other Stuff

        /// <summary>
        /// The 0-based index of this zone.
        /// </summary>
        public int nr;

        /// <summary>
        /// Constructs A new Zone as ZONE contructor.
        /// </summary>
        public Zone()
        {
            Vol = 0;
            T0 = 284;
            X1 = 0;
            X2 = 0;
            Y1 = 0;
            Y2 = 0;
            H1 = 0;
            H2 = 0;
            celldx = .1f;
            P0 = 0;
            axialD = 0;
            PressureResult = 0;
            TemperatureResult = 0;
            DensityResult = 0;
            CC0 = new List<InitialConcentration>();
        }
        #endregion
        #region Properties
        /// <summary>
        /// This is a transient value of flags
        /// Not used directly because it needs to be computed,
        /// computing it each time we access bool became unworkable and slow.
        /// Also, that makes saving op.zone[].flags to disk cumbersome.
        /// </summary>
        public Int16 flags
        {
            // The bit order is VAR_P=1, VAR_C=2, VAR_T=4, SYS_N=8, UNCZN=16, CFDZN=32. For
            // example, pressure and temperature flags give 5.
            get
            {
                //translate from bools to int
                int val = 0;
                if (VAR_P)
                    val |= 1;
                if (VAR_C)
                    val |= 2;
                if (VAR_T)
                    val |= 4;
                if (SYS_N)
                    val |= 8;
                if (UNCZN)
                    val |= 16;
                if (CFDZN)
                    val |= 32;
                return (Int16)val;
            }
            set
            {
                //translate from int to bools
                //this obviously would need to be updated should new flags be added later
                VAR_P = (value & 1) > 0;
                // Bits above 32 are dropped when read into the bools.
                VAR_C = (value & 2) > 0;
                VAR_T = (value & 4) > 0;
                SYS_N = (value & 8) > 0;
                UNCZN = (value & 16) > 0;
                CFDZN = (value & 32) > 0;
            }
        }
        #endregion
        #region Methods
        /// <summary>
        /// ctrl, kinr, pld and sched are shared references. CC0 and the result arrays are copied
        /// item by item, so edits to the copy do not reach the original.
        /// </summary>
        public Zone Copy()
        {
            Zone NewZone = new Zone();
            NewZone.afn_nr = this.afn_nr;
            NewZone.age = this.age;
            NewZone.axialD = this.axialD;
            foreach (InitialConcentration ci in CC0)
            {
                NewZone.CC0.Add(ci.Copy());
            }
            NewZone.cdaxis = this.cdaxis;
            NewZone.cfd_pname = this.cfd_pname;
            NewZone.celldx =this.celldx;
            NewZone.color = this.color;
            if (ConcentrationResults != null)
            {
                NewZone.ConcentrationResults = new float[ConcentrationResults.GetLength(0)];
                for (int i = 0; i < ConcentrationResults.GetLength(0); i++)
                {
                    NewZone.ConcentrationResults[i] = ConcentrationResults[i];
                }
            }
            NewZone.ctrl = this.ctrl;
            NewZone.DensityResult = this.DensityResult;
            NewZone.flags = this.flags;
            NewZone.H1 = this.H1;
            NewZone.H2 = this.H2;
            NewZone.kinr = this.kinr;// don't think we need a full copy here
            NewZone.name = this.name;
            NewZone.nr = this.nr;
            NewZone.P0 = this.P0;
            NewZone.pld = this.pld;// we don't need a copy here either.
            NewZone.PressureResult = this.PressureResult;
            NewZone.sched = this.sched;
            NewZone.T0 = this.T0;
            NewZone.TemperatureResult = this.TemperatureResult;
            NewZone.Vol = this.Vol;
            NewZone.X1 = this.X1;
            NewZone.X2 = this.X2;
            NewZone.Y1 = this.Y1;
            NewZone.Y2 = this.Y2;
            NewZone.u_aD = this.u_aD;
            NewZone.u_Ht = this.u_Ht;
            NewZone.u_L = this.u_L;
            NewZone.u_P = this.u_P;
            NewZone.u_T = this.u_T;
            NewZone.u_V = this.u_V;
            NewZone.numberOfCells = this.numberOfCells;
            if (cellData != null)
            {
                NewZone.cellData = new float[cellData.GetLength(0)];
                for (int i = 0; i < cellData.GetLength(0); i++)
                {
                    NewZone.cellData[i] = cellData[i];
                }
            }
            return NewZone;
        }

        #endregion
    }//Zone class
    #endregion
}// end namespace ContamBase.nsIcons
