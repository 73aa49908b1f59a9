using System;
using System.Collections.Generic;

using System.Runtime.InteropServices;

namespace ContamBase
{
    /// <summary>
    /// Holds the run settings as one value type. Copying it copies the scalars but shares the save
    /// and rvals arrays.
    /// </summary>
    public struct RCDAT
    {
        /// <summary>
        /// Field order and widths set the struct layout, so if it is marshalled, changing one
        /// shifts every later field.
        /// </summary>
        public Int16 sim_af;      /* Airflow model                            320*/
        public Int16 afcalc;      /* Solver method                            321*/
        public Int16 afmaxi;      /* Maximum number of iterations             322*/
        public float afrcnvg;     /* Relative convergence criterion           323*/
        public float afacnvg;     /* Absolute convergence criterion           324*/
        public float afrelax;     /* Relaxation factor                        325*/
        public Int16 afslae;      /* Equation solver switch                   326*/
        /// <summary>
        /// This is Int32 while afmaxi is Int16, so the two iteration limits allow different ranges.
        /// </summary>
        public Int32 aflmaxi;     /* Maximum number of iterations             327*/
        public float aflcnvg;     /* Convergence criteria                     328*/
        public Int16 afrseq;      /* Iteration scheme switch                  329*/
        public Int16 aflinit;     /* Initialize solution                      330*/
        public Int16 Tadj;        /* Adjust transport effective length switch 331*/

        /// <summary>
        /// The cc fields below are the loop limit, tolerances and relaxation for the CC loops.
        /// </summary>
        public Int16 sim_mf;      /* Multizone flow simulation method         332*/
        public Int16 ccmaxi;      /* Maximum CC loops                         333*/
        public float ccrcnvg;     /* Relative convergence criterion for CC    334*/
        public float ccacnvg;     /* Absolute convergence criterion for CC    335*/
        public float ccrelax;     /* Relaxation factor for changing flows     336*/

        /// <summary>
        /// Nonlinear solver group. Its iteration limit is Int32, unlike the Int16 switches around
        /// it.
        /// </summary>
        public Int16 mfnmthd;     /* Nonlinear solver method                  337*/
        public Int16 mfnrseq;     /* Nonlinear iteration scheme switch        338*/
        public Int32 mfnmaxi;     /* Maximum iterations for Newton equations  339*/
        public float mfnrcnvg;    /* Relative convergence criterion           340*/
        public float mfnacnvg;    /* Absolute convergence criterion           341*/
        public float mfnrelax;    /* Relaxation factor                        342*/
        public float mfngamma;    /* Minimum relaxation factor                343*/

        /// <summary>
        /// Transport solver group. It mirrors the nonlinear group field for field, so keep the two
        /// in step.
        /// </summary>
        public Int16 mftmthd;     /* Transport solver method                  344*/
        public Int16 mftrseq;     /* Iteration scheme switch                  345*/
        public Int32 mftmaxi;     /* Maximum iterations for Newton equations  346*/
        public float mftrcnvg;    /* Relative convergence criterion           347*/
        public float mftacnvg;    /* Absolute convergence criterion           348*/
        public float mftrelax;    /* Relaxation factor                        349*/
        public float mftgamma;    /* Minimum relaxation factor                350*/

        /// <summary>
        /// Species transport settings. celldx and tsrelax are floats among Int16 switches.
        /// </summary>
        public Int16 sim_sts;     /* Species transport simulation method      351*/
        public Int16 sim_1dz;     /* Include vertical transport switch        352*/
        public Int16 sim_1dd;     /* Compute diffusion switch                 353*/
        /// <summary>
        /// Used only when vertical transport is on, through sim_1dz.
        /// </summary>
        public float celldx;      /* Vertical element size                    354*/
        public Int16 sim_vjt;     /* Include vertical junctions switch        355*/
        public Int16 tsdens;      /* Density calculation method switch        356*/
        public float tsrelax;     /* Relaxation factor                        357*/
        public Int32 tsmaxi;      /* Maximum iterations for conc              358*/

        /// <summary>
        /// Dates are Int16 and times are Int32. Keep each date and time pair at these widths.
        /// </summary>
        public Int16 date_st;     /* Start date                   101*/
        public Int32 time_st;     /* Start time                   102*/
        public Int16 date_0;      /* First simulation date        103*/
        public Int32 time_0;      /* First simulation time        104*/
        public Int16 date_1;      /* Second simulation date       105*/
        public Int32 time_1;      /* Second simulation time       106*/
        public Int32 time_step;   /* Time step length             107*/
        /// <summary>
        /// Same comment as time_step, but it is a separate value read on its own.
        /// </summary>
        public Int32 time_list;   /* Time step length             108*/
        public Int32 time_scrn;   /* Screen printing step length  109*/
        public Int16 restart;     /* Restart feature switch       110*/
        /// <summary>
        /// The restart date and time pair is read only when restart is switched on.
        /// </summary>
        public Int16 rstdate;     /* Restart date                 111*/
        public Int32 rsttime;     /* Restart time                 112*/
        public Int16 list;        /* List file switch             113*/
        // list of file save switches
        [MarshalAs(UnmanagedType.ByValArray, SizeConst = 25)]
        public Int32[] save;

        public Int16 nrvals;
        /// <summary>
        /// Also null by default. The count is kept in nrvals, and nothing here checks it against
        /// the array length.
        /// </summary>
        public float[] rvals;

        public float g;         // Graviational acceleration
        public float densACH;   // Air density correspoinding to standard ACH
        public float bldgPres;  // Pressure of reference point used in pressure terms for zone airflow equation
            /// <summary>
            /// The zone, duct and crack switches are independent, so each equation kind can take
            /// the building pressure term on its own.
            /// </summary>
            public Int16 doBldgFlowZ;      // Bldg Pressure termn in Zone Airflow Equation switch
            public Int16 doBldgFlowD;      // Bldg Pressure termn in Duct Airflow Equation switch
            public Int16 doBldgFlowC;      // Bldg Pressure termn in Crack Airflow Equation switch
        public Int16 ubp;                 // Unsaturated Burst Removal
        public Int16 uac2;                // Second order auto-control calculation
        public Int16 uccc;                // User-defined control calculations
        public Int16 uccn;                // Newton control equations, solve simultaneously with contaminant and airflow equations
        public Int16 ucct;                // Trigger STVR elements only at the last pass though the control loop
        /// <summary>
        /// An Int16 index, so it is limited to 32767.
        /// </summary>
        public Int16 ucdx;                // Start of STVR's index

        /// <summary>
        /// The cfd fields below hold the coupling settings for data exchange with a CFD model.
        /// </summary>
        public Int16 cfd_ctype;    // Contam 1 or Contam 2 type inter-model data exchange
        public float cfd_convcpl;  // Convergence tolerance for coupled iterations
        public Int16 cfd_var;      // Information returned from CONTAM (pressure, flows, concentrations)
        /// <summary>
        /// An Int16 limit on coupling iterations. It is separate from cfd_convcpl, and whichever is
        /// reached first ends the loop.
        /// </summary>
        public Int16 cfd_imax;     // Maximum iterations in coupling process
        public Int16 cfd_dtcmo;    // Force recalculattion of coupling data at CFD time-step intervals
    }

}
