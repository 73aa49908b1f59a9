/*
 * Defines three airflow element types: a power-law element, a fixed-flow element and a door. Each
 * can make a field-by-field copy of itself. The power-law and fixed-flow elements take a bool at
 * construction that switches them to a duct variant, which uses icon 155, a different element type
 * and a new duct_info. The power-law element and the door override setLamCoef to produce a laminar
 * coefficient. The door's override also sets Turb from its height, width and discharge
 * coefficient.
 */
using System;

namespace ContamBase.nsElements.nsAirflowElements
{
    public class pl_fcn : generic_powerlaw_afe
    {
        public duct_info dd;
        
        public pl_fcn(bool duct)
            : base(23, enumAfe_type.PL_FCN)
        {
            if (duct){
                icon = 155;
                Afe_Type = enumAfe_type.DD_FCN;
                dd = new duct_info();
            }    
        }
        
        /// <summary>
        /// The default pressure terms scale with Turb: Turb = 0.6 gives def_dpt ≈ 0.7759 and
        /// def_dpl = √0.7759 ≈ 0.8809. A negative Turb makes def_dpl NaN.
        /// </summary>
        protected override float setLamCoef()
        {
            float def_dpt = Convert.ToSingle(0.7759188582115085 * (Turb / 0.6));
            float def_dpl = Convert.ToSingle(Math.Sqrt((double)def_dpt));
            return setLamCoef(Turb, Expt, def_dpt, def_dpl, 30, 2, Name);
        }
        
        public pl_fcn Copy()
        {
            // The duct flag is read from dd != null, so the new element gets the same icon and
            // element type as this one. Its fresh duct_info is then replaced with a copy of dd, so
            // the two elements never share a duct_info.
            pl_fcn newFunAfe = new pl_fcn((this.dd != null));
            if (this.dd != null){
              newFunAfe.dd = this.dd.Copy();
            }
            newFunAfe.Description = this.Description;
            newFunAfe.Expt = this.Expt;
            newFunAfe.icon = this.icon;
            newFunAfe.Name = this.Name;
            newFunAfe.Turb = this.Turb;
            return newFunAfe;
        }
    }

    public class fn_cmf : typed_afe
    {
        public float Flow;
        public short u_Flow;
        public duct_info dd;
        
        public fn_cmf(bool duct)
            : base(string.Empty, string.Empty, 28, enumAfe_type.FN_CMF)
        {
            Flow = 1F;
 
            if (duct){
                icon = 155;
                Afe_Type = enumAfe_type.DD_CMF;
                dd = new duct_info();
            }    
        }
        
        public fn_cmf Copy()
        {
            // As in pl_fcn.Copy, the duct variant is rebuilt through the constructor, and dd is
            // copied rather than shared.
            fn_cmf newFunAfe = new fn_cmf((this.dd != null));
            if (this.dd != null){
              newFunAfe.dd = this.dd.Copy();
            }
            newFunAfe.Description = this.Description;
            newFunAfe.Flow = this.Flow;
            newFunAfe.u_Flow = this.u_Flow;
            newFunAfe.icon = this.icon;
            newFunAfe.Name = this.Name;
            return newFunAfe;
        }
    }

    public class dr_door : generic_powerlaw_afe
    {
        public float dTmin;
        public short u_t;
        public float ht;
        public short u_h;
        public float wd;
        public short u_w;
        public float cd;

        public dr_door()
            :base(23, enumAfe_type.DR_DOOR)
        {
            this.dTmin = (float)0.01;
            this.ht = 2;
            this.wd = (float)0.8;
            this.Expt = (float)0.5;
            this.cd = (float)0.78;
        }
        
        protected override float setLamCoef()
        {
            // The coefficient uses only door geometry and the defaults set in the constructor.
            // With ht 2 and wd 0.8, de = 1.6 and the hydraulic term rh = 2·1.6/2.8 ≈ 1.143.
            float area, de, relLeak;

            de = this.ht * this.wd;
            float rh = Convert.ToSingle(2.0 * de / (this.ht + this.wd));
            // Turb is recomputed from cd and the area on every call, so any value stored in Turb
            // beforehand is overwritten here.
            this.Turb = Convert.ToSingle(SQRT2 * this.cd * de);
            area = 0.000544875f * de / rh;
            relLeak = Convert.ToSingle(Math.Pow(area / (this.Turb * SRHO), 1.0 / this.Expt));
            // The clamp keeps relLeak at or above DPTMIN, so the division that follows never uses
            // a pressure drop smaller than that floor.
            if (relLeak < DPTMIN){
                relLeak = DPTMIN;
            }
            float coef1 = MUAIR * area / (RHOAIR * relLeak);
            return coef1;
        }
        
       
        
        public dr_door Copy()
        {
            dr_door newDrDoor = new dr_door();
            newDrDoor.cd = this.cd;
            newDrDoor.Description = this.Description;
            newDrDoor.dTmin = this.dTmin;
            newDrDoor.u_t = this.u_t;
            newDrDoor.Expt = this.Expt;
            newDrDoor.ht = this.ht;
            newDrDoor.u_h = this.u_h;
            newDrDoor.icon = this.icon;
            newDrDoor.Name = this.Name;
            newDrDoor.Turb = this.Turb;
            newDrDoor.wd = this.wd;
            newDrDoor.u_w = this.u_w;
            return newDrDoor;
        }
    }
}
