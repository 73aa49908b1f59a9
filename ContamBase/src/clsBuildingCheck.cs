using System;
using System.IO;
using System.Collections.Generic;
using ContamBase;
using ContamBase.nsControls;
using ContamBase.nsElements.nsAirflowElements;
using ContamBase.nsFileUtilities;
using ContamBase.nsIcons;
using ContamBase.nsTime;
using ContamBase.nsDate;
using Path = ContamBase.nsIcons.Path;

namespace ContamBase
{
    class clsBuildingCheck
    {
        struct CONNCT
        {
            public int node1;
            public int node2;
        };    

        private clsProject prj;

        internal clsBuildingCheck(clsProject project)
        {
            prj = project;
        }

        List <BuildingCheckError> ErrList;

        private void AddBldgCheckError(ILevel lev, int row, int col, string msg)
        {
            BuildingCheckError e = new BuildingCheckError();
            e.col = col;
            e.row = row;
            e.lev = lev;
            e.msg = msg;
            ErrList.Add(e);
        }

        /// <summary>Runs building check, including determination of whether 
        /// each zone, duct, junction, control, and source/sink is the logical 
        /// one associated with that location. Also determines element 
        /// connections. </summary>
        /// <param name="flag">flag=TRUE is normal check; returns true if errors. flag=false is part of opening file; returns false unless error fixed.</param>
        /// <returns>true on error</returns>
        internal bool bldg_check(bool flag)
        {
            int n;
            clsSketchArrays sketch;

            if (ErrList == null)
                ErrList = new List<BuildingCheckError>();
            else
                ErrList.Clear();

            // clear pointers to controls if a normal check
            if (flag && prj.CtrlList.Count > 0)
                clear_pc();

            // SEdef tells the sketch reader which kind of list it is reading: SuperNode while the
            // subnode drawings of super controls are read, Node for the levels. It is set back to
            // Node before the level loop.
            prj.SEdef = clsProject.enumSEdef.SuperNode;

            /* build list of super node subnode controls (pnl) */
            sketch = new clsSketchArrays(prj, 66, 58, true);
            sketch.doSumAvg = false;
            if (flag && prj.CtrlList.Count > 0) sketch.doSumAvg = true;
            // Control numbers are 1-based, so the loop runs 1..Count inclusive.
            for (n = 1; n <= prj.CtrlList.Count; n++)
            {
                baseControl p = prj.CtrlList[n];
                if (p != null && p.control_type == baseControl.controlType.CT_SUP)
                {
                    ct_sup q = (ct_sup)p;
                    // sketch_read puts subnode references into CurrentSubNodeList, so it must
                    // point at this control's pnl before its drawing is read.
                    prj.CurrentSubNodeList = q.pnl;
                    sketch.sketch_read(q.sctrle.pld, false);
                }
            }

            prj.SEdef = clsProject.enumSEdef.Node;

            sketch.doSumAvg = false;
            if (flag && prj.CtrlList.Count > 0) sketch.doSumAvg = true;
            /* check each level for errors  */
            prj.SketchArrays.level_set(prj.levels.Bottom);
            // Runs once for each level from the bottom up. On a normal check the first level with
            // errors stops the whole check; when opening a file, level_fix still runs on every
            // level.
            do
            {
                if (flag)
                {   // normal check, return if level error found
                    // doSumAvg is turned off before the early return, so the sketch object is not
                    // left in summation mode.
                    if (level_check()) { sketch.doSumAvg = false; return true; }
                }
                level_fix();
            }
            while (prj.SketchArrays.LevelUp());
            sketch.doSumAvg = false;

            /* control network errors */
            if (flag && prj.CtrlList.Count > 0)
                if (ctrl_check()) return true;

            /* clean up the data */
            zones_pack();
            misc_pack();

            // clear sketch arrays to avoid errors when reexamining following pack
            prj.SketchArrays.sketch_clear(false);
            prj.SketchArrays.level_set(prj.levels.Bottom);
            {
                do
                {
                }
                while (prj.SketchArrays.LevelUp());
            }

            /* save the sketch back to the level and bypass any unnecessary nodes 
             * and control network nodes */
            prj.SketchArrays.sketch_save();

            /* fix WPC based on room AFEs */
            wpc_fix();

            // fix subnodes of the super node elements
            if (prj.SctrleList.Count > 0)
            {
                // Each super element is packed first, so the subnode drawing is read against the
                // compacted pnl and its icon numbers.
                foreach (ctrlse se in prj.SctrleList)
                {
                    SE_pack(se);
                    prj.SEdef = clsProject.enumSEdef.SuperElement;
                    prj.CurrentSubNodeList = se.pnl;
                    // Input links and summation lists of the subnodes are cleared first, so the
                    // reread drawing sets them fresh rather than adding to old ones.
                    clear_pcSubNodes(se.pnl);
                    if (se.pld != null) 
                        sketch.sketch_read(se.pld, false);
                    prj.SEdef = clsProject.enumSEdef.Node;

                    // do subnode control sequencing
                    if (se.CF_DEF && se.used == 0) ctrl_order(se.pnl.Count, se);
                }
            }

            // Controls dervive list from superelements so request packing
            // after the sequencing of handing type superelements.
            ctrl_pack();
            // A renumbering during packing marks the project as needing to be saved, then clears
            // the request flag.
            if (prj.renumber) prj.saveprjf = true;
            prj.renumber = false;
            
            if (flag)
            {
                /* airnet errors */
                if (airnet_check()) return true;

                /* network control seqeunce errors */
                if (prj.CtrlList.Count > 0)
                {
                    /* set the CA pointers */
                    if (ctrl_order(prj.CtrlList.Count, null)) return true;
                }
            }

            // check for improper wind driven cross-ventilation setup when WPC data given
            if (flag && prj.RunControlData.sim_sts != 0)
                if (!geom_check())
                    return true;

            // term_dir_fix returns true on success, so the negation turns that into this method's
            // "true on error".
            if (flag)
                if (!term_dir_fix())
                    return true;

           
            if (flag)
            {
                // --- See if there's a file to read for weather + contaminant data,
                // and test it for correct specification.

                if (prj.WTHfile != "null")
                {
                    // The weather file is tested only when sim_af is 1.
                    if (prj.RunControlData.sim_af == 1)
                    {   // might have weather data
                        if (!File.Exists(prj.WTHfile))
                        {
                            clsProject.MessagePasser.RaiseError(2, "The weather file path given is not valid.");
                            return true;
                        }
                        else
                        {
                            // test weather file
                            int first = 0, last = 0;        // for checking whether data specified covers simulation period; not used currently
                            // wth_test returns true when the header is bad. first and last get the
                            // file's date range but nothing reads them here.
                            if (wth_test(prj.WTHfile, 0, ref first, ref last))
                            {
                                clsProject.MessagePasser.RaiseError(2, "The weather file header is not valid.");
                                return true;
                            }
                        }
                    }
                }

                if (prj.CTMfile != "null")
                {
                    // The contaminant file is tested only when sim_mf is greater than 1.
                    if (prj.RunControlData.sim_mf > 1)
                    {   // might have contaminant data
                        if (!File.Exists(prj.CTMfile))
                        {
                            clsProject.MessagePasser.RaiseError(2, "The contaminant file path given is not valid.");
                            return true;
                        }
                        else
                        {
                            int first = 0, last = 0;
                            // test contaminant file
                            if (wth_test(prj.CTMfile, 1, ref first, ref last))
                            {
                                clsProject.MessagePasser.RaiseError(2, "The contaminant file header is not valid.");
                                return true;
                            }
                        }
                    }
                }
                // ---
            }
            return (false);
        }

        /* SE_pack -- pack a SE subnode list to get rid of the empty entries
         * and move references forward */
        private void SE_pack(ctrlse SE)
        {
            int i1, i3;
            baseControl p1;
            IconList<baseControl> pnl_new = new IconList<baseControl>();

            // A null element is reported and left unchanged; an element without a drawing keeps
            // its list as it is.
            if (SE == null) {
                clsProject.MessagePasser.RaiseError(1, "Can not pack NULL Super Element");
                return; 
            }
            if (SE.pld == null)
            {
                LogWriter.WriteLine("Super Element has no subnodes.");
                return; 
            }

            /* build a 'new' SNODE list of controls in subnode drawing */
            foreach (clsIcon icn in SE.pld.Icons)
            {
                i1 = icn.number;
                // Only icons with a positive number and an output subnode symbol add to the new
                // list, in drawing order.
                if (i1 > 0 && icn.icon >= (int)SymbolNums.SUB1_O && icn.icon <= (int)SymbolNums.SUB9_O)
                {
                    pnl_new.Add(SE.pnl[i1]);
                    continue;
                }
            }

            /* update pointers in the subnode drawing */
            if (pnl_new.Count > 0)
                foreach (clsIcon icn in SE.pld.Icons)
                {
                    i1 = icn.number;
                    if (i1 > 0 && icn.icon >= (int)SymbolNums.SUB1_I && icn.icon <= (int)SymbolNums.SUB9_O)
                    {
                        p1 = SE.pnl[i1];
                        // Looks up the control's position in the new list. The old number must be
                        // resolved through the old pnl first.
                        i3 = pnl_new.GetItemNumber(p1);
                        icn.number = i3;
                    }
                }
            // replace SE.pnl with pnl_new
            SE.pnl = pnl_new;
        }

        /// <summary>
        /// Clears input links and summation lists on each subnode so a reread drawing does not keep
        /// stale links.
        /// </summary>
        private void clear_pcSubNodes(IconList <baseControl > SubNodes)
        {
            foreach (baseControl p in SubNodes)
            {
                p.cInputNode1 = p.cInputNode2 = null;
                if ((p.control_type == baseControl.controlType.CT_SUM) || (p.control_type == baseControl.controlType.CT_AVG) ||
                    (p.control_type == baseControl.controlType.CT_MAX) || (p.control_type == baseControl.controlType.CT_MIN))
                {
                    ct_sumavg q = (ct_sumavg)p;
                    q.Nodes.Clear();
                }
            }
        }

        /* ctrl_pack -- pack the control network list to get rid of the pending 
         * sensors, and any entries that are not referenced on a level */
        private void ctrl_pack()
        {
            ILevel ld;
            ct_sup SE;
            baseControl p1;
            int i1, i2, i3;
            IconList<baseControl> pnl=new IconList<baseControl>();

            /* build the new list of controls */
            ld = prj.levels.Top;
            while (ld != null)
            {
                foreach (clsIcon icn in ld.Icons)
                {
                    i1 = icn.number;
                    // Icons with no element (number 0 or less) are skipped, so unused controls
                    // drop out of the packed list.
                    if (i1 <= 0)
                        continue;
                    if ((icn.icon >= (int)SymbolNums.SENSE_TMPD && icn.icon <= (int)SymbolNums.CTRL_NODE) ||
                        (icn.icon == (int)SymbolNums.SUPER_N))
                    {
                        p1 = prj.CtrlList[i1];
                        pnl.Add(p1);
                        if (icn.icon == (int)SymbolNums.SUPER_N)
                        {
                            SE = (ct_sup)p1;
                            for (i2 = 1; i2 <= SE.sctrle.pnl.Count; i2++)
                                pnl.Add(SE.pnl[i2]);
                        }
                        continue;
                    }
                }
                ld = ld.LevelBelow;
            }

            /* fix the control icon pointers to conform with the new list; */
            if (pnl.Count > 0)
            {
                ld = prj.levels.Top;
                while (ld != null)
                {
                    foreach (clsIcon icn in ld.Icons)
                    {
                        i1 = icn.number;
                        if (i1 > 0 &&
                            icn.icon >= (int)SymbolNums.SUB1_I && icn.icon <= (int)SymbolNums.SUPER_N)
                        {
                            // The old number is resolved against the list still in prj.CtrlList,
                            // which is only replaced after this loop.
                            p1 = prj.CtrlList[i1];
                            i3 = pnl.GetItemNumber(p1);
                            icn.number = i3;
                        }
                    }
                    ld = ld.LevelBelow;
                }
            }
            prj.CtrlList = pnl; // return the updated list
        }

        /* wpc_fix -- determine the windpressure pair flag (WPC_C for a/f cnt, WPC_P for a/f conc) */
        private void wpc_fix()
        {
            foreach (Path p in prj.PathList)
            {
                p.WPC_C = p.WPC_P = false;
                if (prj.UseWPC)
                {
                    // Ambient paths with an AFE always take wind pressure; outdoor air ducts do
                    // too; return and exhaust never do. Anything else raises a definition error
                    // but does not stop the loop.
                    if (p.zn == prj.ambt || p.zm == prj.ambt)
                    {
                        if (p.afe != null)
                        {   // we assume that all user AFE elements accept wpc
                            p.WPC_C = p.WPC_P = true;
                        }
                        else if (p.AHS_O)
                        {   // outdoor air duct
                            p.WPC_C = p.WPC_P = true;
                        }
                        else if (p.AHS_R || p.AHS_X)
                        {   // return or exhaust
                            p.WPC_C = p.WPC_P = false;
                        } 
                        else
                            clsProject.MessagePasser.RaiseError(2, "WPC definition error for path " + prj.PathList.GetItemNumber(p).ToString());
                    }
                }
            }
            foreach (Junction j in prj.JctList)
            {
                j.WPC_C = j.WPC_P = false;
                // Only terminals with wind, placed in ambient, take wind pressure.
                if (prj.UseWPC && j.jtype == Junction.jct_type.terminalwithwind && j.zn == prj.ambt)
                {
                    j.WPC_C = j.WPC_P = true;
                }
            }
        }

        /* ctrl_order -- sort control nodes into calculation order; note
         * that nctrl may include subnodes, network nodes may not */
        private bool ctrl_order(int nCtrlParm, ctrlse se)
        {
            List<baseControl> pnl_set = new List<baseControl>();
            List<baseControl> pnl_look = new List<baseControl>();
            List<baseControl> pnl_tmp = new List<baseControl>();
            bool CT_chg = true;

            /* build the initial array of controls */
            foreach (baseControl p in se != null ? se.pnl : prj.CtrlList)
            {
                // The super element's output pin is always placed first, before any input test, so
                // the subnodes that read it can be sequenced.
                if (se != null && p == se.pin)
                {
                    pnl_set.Add(p);
                    p.cseqnr = pnl_set.Count;
                }
                else if (p.inreq == 0 && p.control_type != baseControl.controlType.CT_SPH)
                {
                    /* links of controls without inputs are set first */
                    pnl_set.Add(p);
                    p.cseqnr = pnl_set.Count;
                }
                else
                {
                    /* other types of controls are sequenced in order */
                    pnl_look.Add(p);
                    // A cseqnr of 0 means "not yet sequenced"; every readiness test below relies
                    // on it, so placed controls get numbers from 1 up.
                    p.cseqnr = 0;
                }
            }
            /* sort the other nodes */
            while (CT_chg && pnl_look.Count > 0)
            {
                // Each sweep moves the unsequenced controls into pnl_tmp and rebuilds pnl_look
                // from those still waiting. A sweep that places nothing leaves CT_chg false and
                // ends the loop, which stops a cycle from looping forever.
                pnl_tmp = pnl_look;
                pnl_look = new List<baseControl>();
                CT_chg = false; /* if no unsequenced node found, maybe a circular network */
                foreach (baseControl p in pnl_tmp)
                {
                    /* controls with only one input have been setup already */
                    if (p.control_type == baseControl.controlType.CT_SPH)
                    {
                        // Inside a super element a phantom node is always ready, since its source
                        // lies outside the subnode list. At network level it waits until its input
                        // has a sequence number.
                        if (se != null)
                        { }
                        else if (p.cInputNode1 != null && p.cInputNode1.cseqnr != 0)
                        { }
                        else
                        { pnl_look.Add(p); continue; }
                    }
                    else if (p.inreq == 1)
                    {
                        if (se != null && p == se.pin)
                        { }
                        else if (p.cInputNode1.cseqnr != 0)
                        { }
                        else
                        { pnl_look.Add(p); continue; }
                    }
                    else if (p.inreq == 2)
                    {
                        // For the output pin only the second input has to be sequenced; the first
                        // is treated as already provided.
                        if (se != null && p == se.pin)
                        {   // only cInputNode2 needed when setting output pin
                            if (p.cInputNode2.cseqnr != 0)
                            { }
                            else { pnl_look.Add(p); continue; }
                        }
                        else if (p.cInputNode1.cseqnr != 0 && p.cInputNode2.cseqnr != 0)
                        { }
                        else
                        { pnl_look.Add(p); continue; }
                    }
                    else if (p.inreq > 2)
                    {   /* for the summation type controls, look up the entire list */
                        baseControl q;
                        ct_sumavg r = (ct_sumavg)p;
                        int i2;
                        // Summation-type controls wait until every listed node is sequenced. The
                        // loop ends early at the first unsequenced node, so i2 equals Nodes.Count
                        // only when all are placed; an empty list counts as ready.
                        for (i2 = 0; i2 < r.Nodes.Count; i2++)
                        {
                            q = r.Nodes[i2];
                            if (q.cseqnr == 0) break; 
                        }
                        if (i2 == r.Nodes.Count)
                        { }
                        else
                        { pnl_look.Add(p); continue; }
                    }
                    /* set control icon */
                    pnl_set.Add(p);
                    // Sequence numbers follow the order of placement, so a control always gets a
                    // larger number than every input it depends on.
                    p.cseqnr = pnl_set.Count;
                    CT_chg = true;
                }   // End foreach.
            }   // End while.

            // The count of placed controls must equal nCtrlParm. For a super element this is the
            // subnode count, so a mismatch or any control left waiting is treated as a circular
            // network.
            if (nCtrlParm != pnl_set.Count || pnl_look.Count > 0)
            {
                // --- probably a circular control network
                clsProject.MessagePasser.RaiseError(2, "Circular control network");
                LogWriter.Write("  Unsequenced controls: ");
                string uns_list = "Unsequenced control nodes:" + Environment.NewLine;
                foreach (baseControl p in pnl_look ) 
                {
                    LogWriter.Write(prj.CtrlList.GetItemNumber(p).ToString());
                    uns_list += prj.CtrlList.GetItemNumber(p);
                }
                LogWriter.WriteLine("");
                clsProject.MessagePasser.RaiseError(1, uns_list);
                return (true);
            }
            return (false);
        }

        /* airnet_check -- check for connected airnet */
        private bool airnet_check()
        {
            int node1, node2, node3, ncon;
            CONNCT[] plconn=null;
            CONNCT[] pljmin=null;
            CONNCT[] pljmout=null;
            int[] zconn;
            int[] jconn;
            int njmcon = 0, njhcon = 0;
            bool chg_flag;
            bool err_flag;

            ncon = 0;

            /* set the zone connection flags; zone 1 is always set */
            zconn=new int[prj.ZoneList.Count + 1];
            zconn[0] = 1;   // Initialize values.
            for (node1 = 1; node1 <= prj.ZoneList.Count; node1++)
            {
                Zone zn = prj.ZoneList[node1];
                if (zn.VAR_P)
                    zconn[node1]=0;
                else
                    zconn[node1]=1;
            }

            /* set the junction connection flags; terminals are always set */
            jconn = new int[prj.JctList.Count + 1];
            // Entry 0 stays 0. Terminals (jtype > 0) get -1, which the fill never changes and the
            // final test (== 0) never reports. Plain junctions start at 0 and must be reached from
            // ambient.
            for (node1 = 1; node1 <= prj.JctList.Count; node1++)
            {
                Junction j = prj.JctList[node1];
                if (j.jtype > 0)
                    jconn[node1] = -1;  // This is not a normal junction.
            }

            /* do two passes through the duct system to set-up connection tables;
             * assumes that the horizontal ducts are oriented n->s or w->e
             * pass 0 -- count the ducts, fans, and terminals for con tables
             * pass 1 -- set up the connection tables*/
            for (node2 = 0; node2 < 2; node2++)
            {
                // The counters are reset at the start of each pass, so pass 1 reuses them as write
                // indexes from 0.
                ncon = njmcon = njhcon = 0;

                // Iterate through paths (need to count for CONNCT table size).
                for (node1 = 1; node1 <= prj.PathList.Count; node1++)
                {
                    Path p = prj.PathList[node1];
                    // Exclude ambient(?) and fans?
                    if (!(p.AHS_P ||
                          p.afe.afeType == typed_afe.enumAfe_type.FN_CMF ||
                          p.afe.afeType == typed_afe.enumAfe_type.FN_CVF ||
                          p.afe.afeType == typed_afe.enumAfe_type.FN_FAN))
                    {
                        if (node2 == 1)
                        {
                            // --- Update the CONNCT structure for this element.
                            plconn[ncon].node1 = prj.ZoneList.GetItemNumber(p.zn);
                            plconn[ncon].node2 = prj.ZoneList.GetItemNumber(p.zm);
                        }
                        ncon++;
                    }
                }

                // Iterate through ducts.
                for (node1 = 1; node1 <= prj.DuctList.Count; node1++)
                {
                    Duct d = prj.DuctList[node1];
                    // Exclude fans and constant flow - may want to revisit about constant flow, though.
                    if (!(d.dfe.afeType == typed_afe.enumAfe_type.DD_CMF ||
                          d.dfe.afeType == typed_afe.enumAfe_type.DD_CVF ||
                          d.dfe.afeType == typed_afe.enumAfe_type.DD_FAN))
                    {
                        // This is a little messed up, but it's what was originally coded...
                        if ((d.jn.jtype == Junction.jct_type.junction) &&
                            (d.jm.jtype == Junction.jct_type.junction))
                        {
                            if (node2 == 1)
                            {
                                pljmin[njmcon].node1 = prj.JctList.GetItemNumber(d.jn);
                                pljmin[njmcon].node2 = prj.JctList.GetItemNumber(d.jm);
                            }
                            njmcon++;
                        }
                        else if ((d.jn.jtype != Junction.jct_type.junction) &&
                                 (d.jm.jtype != Junction.jct_type.junction))
                        {
                            if (node2 == 1)
                            {
                                plconn[ncon].node1 = prj.ZoneList.GetItemNumber(d.jn.zn);
                                plconn[ncon].node2 = prj.ZoneList.GetItemNumber(d.jm.zn);
                            }
                            ncon++;
                        }
                        else if ((d.jn.jtype == Junction.jct_type.junction) &&
                                 (d.jm.jtype != Junction.jct_type.junction))
                        {
                            if (node2 == 1)
                            {
                                pljmout[njhcon].node1 = prj.JctList.GetItemNumber(d.jn);
                                pljmout[njhcon].node2 = prj.ZoneList.GetItemNumber(d.jm.zn);
                            }
                            njhcon++;
                        }
                        else if ((d.jn.jtype != Junction.jct_type.junction) &&
                                 (d.jm.jtype == Junction.jct_type.junction))
                        {
                            // Mirror of the case above with the ends swapped, so node1 still holds
                            // the junction and node2 the zone.
                            if (node2 == 1)
                            {
                                pljmout[njhcon].node1 = prj.JctList.GetItemNumber(d.jm);
                                pljmout[njhcon].node2 = prj.ZoneList.GetItemNumber(d.jn.zn);
                            }
                            njhcon++;
                        }
                    }
                }
                // Pass 0 only counts entries, so the three tables are sized here from those counts
                // and pass 1 then fills exactly that many slots. The counting rules in both passes
                // must stay identical, or pass 1 writes past the end of an array.
                if (node2 == 0)
                {
                    // assign con tables
                    plconn = new CONNCT [ncon];
                    pljmin = new CONNCT[njmcon];
                    pljmout = new CONNCT[njhcon];
                }
            }
            /* make sure that the element connections look good, -1 is ambient
             * which has a connection flag of 1, however */
            for (node1 = 0; node1 < ncon; node1++)
            {
                if (plconn[node1].node1 == -1)
                    plconn[node1].node1 = 0;
                if (plconn[node1].node2 == -1)
                    plconn[node1].node2 = 0;
            }
            // Only node2 of pljmout holds a zone number, so only that field needs the ambient
            // mapping.
            for (node1 = 0; node1 < njhcon; node1++)
            {
                if (pljmout[node1].node2 == -1)
                    pljmout[node1].node2 = 0;
            }

            /* shuffle through and set the flags on the connection tables */
            chg_flag = true;    // If change made on shuffle, shuffle again.
            while (chg_flag)
            {
                chg_flag = false;
                // Start with elements with zone/zone connections.
                for (node2 = 0; node2 < ncon; node2++)
                {
                    node1 = plconn[node2].node1;
                    node3 = plconn[node2].node2;
                    // An end that is a terminal holds -1 and never matches 0 or 1, so a link
                    // touching a terminal is never used to spread the mark.
                    if ((zconn[node1] == 1 && zconn[node3] == 0) ||
                        (zconn[node1] == 0 && zconn[node3] == 1))
                    {            // This element connects.
                        chg_flag = true;
                        zconn[node1] = 1;
                        zconn[node3] = 1;
                    }
                }
                // Next check for junction/junction connections.
                for (node2 = 0; node2 < njmcon; node2++)
                {
                    node1 = pljmin[node2].node1;
                    node3 = pljmin[node2].node2;
                    if ((jconn[node1] == 1 && jconn[node3] == 0) ||
                        (jconn[node1] == 0 && jconn[node3] == 1))
                    {      //  This element connects.
                        chg_flag = true;
                        jconn[node1] = 1;
                        jconn[node3] = 1;
                    }
                }
                // Lastly check for junction/zone connections.
                for (node2 = 0; node2 < njhcon; node2++)
                {
                    node1 = pljmout[node2].node1;
                    node3 = pljmout[node2].node2;
                    if ((jconn[node1] == 1 && zconn[node3] == 0) ||
                        (jconn[node1] == 0 && zconn[node3] == 1))
                    {      //  This element connects.
                        chg_flag = true;
                        jconn[node1] = 1;
                        zconn[node3] = 1;
                    }
                }
            }   // While chg_flag

            /* if any unconnected zones or junctions are left flag them for errors */
            err_flag = false;
            // Any zone or junction still at 0 was not reached from ambient through a counted link,
            // and that fails the check.
            for (node1 = 1; node1 <= prj.ZoneList.Count; node1++)
                if (zconn[node1] == 0) err_flag = true;

            for (node1 = 1; node1 <= prj.JctList.Count; node1++)
                if (jconn[node1] == 0) err_flag = true;
            
            if (err_flag)
            {
                ILevel pldlast;
                /* tell them where that have errors and get out;
                 * find the highest level with a problem, so they
                 * don't have to look at sublevels before the top */
                LogWriter.WriteLine("Unlinked nodes:");
                // Starts at the bottom level and keeps the highest level number that holds an
                // unlinked node, so the replot below shows the top-most problem first.
                pldlast = prj.levels.Bottom;
                for (node1 = 1; node1 <= prj.ZoneList.Count; node1++)
                {
                    if (zconn[node1] == 0)
                    {
                        LogWriter.WriteLine(String.Format("     zone: {0,3}", node1));
                        if (prj.levels.GetLevelNumber(prj.ZoneList[node1].pld) > prj.levels.GetLevelNumber(pldlast))
                        {
                            pldlast = prj.ZoneList[node1].pld;
                        }
                    }
                }
                for (node1 = 1; node1 <= prj.JctList.Count; node1++)
                {
                    if (jconn[node1] == 0)
                    {
                        LogWriter.WriteLine(String.Format(" junction: {0,3}", node1));
                        if (prj.levels.GetLevelNumber(prj.JctList[node1].ld) > prj.levels.GetLevelNumber(pldlast))
                        {
                            pldlast = prj.JctList[node1].ld;
                        }
                    }
                }
                /* go to the last level with a problem and replot to get the
                 * new error numbers and check for stray junctions which
                 * may not be connected to ducts -- (also spurs) */
                prj.SketchArrays.level_set(pldlast);
                // The sketch grid is scanned inside its border (rows Height-2..1, columns
                // Width-1..1), and each reported cell is tied to the level just set.
                for (node2 = prj.Height - 2; node2 != 0; node2--)
                {
                    for (node3 = prj.Width - 1; node3 != 0; node3--)
                        if ((prj.SketchArrays.Paths[node2, node3]) > 0)
                        {
                            if ((prj.SketchArrays.Sketch[node2, node3] == (int)SymbolNums.ROOM) ||
                                (prj.SketchArrays.Sketch[node2, node3] == (int)SymbolNums.HALLWAY))
                            {
                                if (zconn[prj.SketchArrays.Paths[node2, node3]] == 0)
                                {
                                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, node2, node3,
                                        "Zone not connected to ambient by variable flow link.");
                                }
                            }


                            // The duct symbol's flag bits decide whether the cell is a junction;
                            // the junction index comes from the same Paths cell that held the zone
                            // number above.
                            if (((int)prj.SketchArrays.Symbols[prj.SketchArrays.Ducts[node2, node3]] &
                            (int)Symbold.J_gen) > 0 && jconn[prj.SketchArrays.Paths[node2, node3]] == 0)
                            {
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, node2, node3,
                                    "Junction not connected to ambient by variable flow link.");
                            }
                        }
                }
                clsProject.MessagePasser.RaiseError(2, "Zones/junctions not connected to ambient by variable flow link." + Environment.NewLine + "See CONTAMW2.LOG for list.");
            }
            return (err_flag);
        }

        /* ctrl_check -- check the control node net list; assumes setup of
         * pseudo-nodes has been done */
        private bool ctrl_check()
        {
            // Walks every level bottom up and collects all input-count errors before returning, so
            // every bad control is listed in one pass.
            bool err_flag = false;
            ILevel ld = prj.levels.Bottom;
            while (ld != null)
            {
                foreach (clsIcon icn in ld.Icons)
                {
                    if (icn.icon == (int)SymbolNums.CTRL_NODE || icn.icon == (int)SymbolNums.SUPER_N)
                    {
                        if (icn.number > 0)
                        {
                            baseControl p = prj.CtrlList[icn.number];
                            int nri = 0;
                            // Only controls that need at most two inputs are counted here.
                            // Summation controls keep their inputs in Nodes and are not checked.
                            if(p.inreq<=2)
                            {
                                if (p.cInputNode1 != null) nri++;
                                if (p.cInputNode2 != null) nri++;
                                if (p.inreq != nri)
                                {
                                    err_flag = true;
                                    AddBldgCheckError(ld, icn.row, icn.col, "A control has an incorrect number of inputs.");
                                }
                                // Verify that all phantom nodes used with SUP type controls are set.
                                if (p.control_type == baseControl.controlType.CT_SUP)
                                {
                                    ct_sup sup = (ct_sup)p;
                                    // The loop runs over the super element's count and indexes the
                                    // node's own list, which is numbered from 1.
                                    for (int k = 1; k <= sup.sctrle.pnl.Count; k++)
                                    {
                                        baseControl phnt = sup.pnl[k];
                                        if (phnt.control_type == baseControl.controlType.CT_SPH)
                                        {
                                            if (phnt.cInputNode1 == null)
                                            {
                                                err_flag = true;
                                                AddBldgCheckError(ld, icn.row, icn.col, "A super node has undefined phantom sub-nodes.");
                                            }
                                        }
                                    }   // Next phantom node.
                                }
                            }
                        }
                    }
                }
            // Get next level.
                ld = ld.LevelAbove;
            }

            return(err_flag);
        }

        /* packs up an assortment of lists used to store some of the plot data;
         * assumes zone indexes are set up already and called before misc_pack */
        private void misc_pack()
        {
            IconList<Path> pnl_pth = new IconList<Path>();
            IconList<Filter> pnl_filt = new IconList<Filter>();
            IconList<Junction> pnl_jct = new IconList<Junction>();
            IconList<Duct> pnl_duct = new IconList<Duct>();
            IconList<SourceSink> pnl_css = new IconList<SourceSink>();
            IconList<Exposure> pnl_pexp = new IconList<Exposure>();
            IconList<Note> pnl_note = new IconList<Note>();
            clsIcon icn;

            /* build new lists for the paths, (including duct fans, and 
             * room and hallway wpairs/ofreqs), junctions, ducts, ctm 
             * sources and sinks, annotations, and personal exposures */
            // From top level down.
            ILevel ld = prj.levels.Top;
            while (ld != null)
            {
                for (int i = 0; i < ld.Icons.Count; i++)
                {
                    icn = ld.Icons[i];
                    int item_number = icn.number;
                    byte type = (byte)icn.icon;

                    // Icons with no element keep their number and add nothing to the new lists.
                    if (item_number > 0)
                    {
                        switch ((SymbolNums) icn.icon)
                        {
                            case SymbolNums.ROOM_WIFILT:
                            case SymbolNums.ROOM_OFFILT:
                            case SymbolNums.ROOM_WIOFFILT:
                            case SymbolNums.HALL_WIFILT:
                            case SymbolNums.HALL_OFFILT:
                            case SymbolNums.HALL_WIOFFILT:
                            case SymbolNums.DOOR:
                            case SymbolNums.DOOR_FILT:
                            case SymbolNums.SUPPLY:
                            case SymbolNums.RETURN:
                                    // Copy to new path list.
                                {
                                    Path p = prj.PathList[item_number];
                                    // add to path list
                                    icn.number = pnl_pth.Add(p);
                                    if (p.fltr != null)
                                        pnl_filt.Add(p.fltr);
                                    break;
                                }
                            case SymbolNums.AHS:
                                {
                                    // AHS icons are numbered from 1 while AhsList.Values is
                                    // 0-based, hence the -1. Only the filters are gathered here;
                                    // the AHS paths are added after the level loop.
                                    AHSystem ahs = prj.AhsList.Values[item_number - 1];
                                    if (prj.PathList[ahs.path_r].fltr != null) pnl_filt.Add(prj.PathList[ahs.path_r].fltr);
                                    if (prj.PathList[ahs.path_s].fltr != null) pnl_filt.Add(prj.PathList[ahs.path_s].fltr);
                                    break;
                                }
                            case SymbolNums.g_2_n:
                            case SymbolNums.g_2_e:
                            case SymbolNums.g_2_s:
                            case SymbolNums.g_2_w:
                            case SymbolNums.termdn1:
                            case SymbolNums.termdn2:
                            case SymbolNums.termup:
                                // --- Add to junction list.
                                {
                                    Junction j2 = prj.JctList[item_number];
                                    // Add to junction list.
                                    icn.number = pnl_jct.Add(j2);
                                    // Junction symbols numbered below termdn1 force a plain
                                    // junction. Terminal symbols turn an element stored as a plain
                                    // junction into a terminal, and keep a terminal's wind type.
                                    if (type < (byte)SymbolNums.termdn1)
                                        j2.jtype = Junction.jct_type.junction;
                                    else if (j2.jtype == Junction.jct_type.junction)
                                        j2.jtype = Junction.jct_type.terminal;

                                    // A junction's attached duct (dd) is added along with it, so a
                                    // duct reached only through its junction still ends up in the
                                    // list.
                                    if (j2.dd != null)
                                    {
                                        Duct d2 = j2.dd;
                                        pnl_duct.Add(d2);
                                        if (d2.fltr != null) pnl_filt.Add(d2.fltr);
                                    }
                                    if (j2.fltr != null) pnl_filt.Add(j2.fltr);
                                    break;
                                }
                            case SymbolNums.duct_ew:
                            case SymbolNums.duct_ns:
                            case SymbolNums.duct_we:
                            case SymbolNums.duct_sn:
                                {
                                    Duct duc = prj.DuctList[item_number];
                                    icn.number = pnl_duct.Add(duc);
                                    if (duc.fltr != null) pnl_filt.Add(duc.fltr);
                                    break;
                                }
                            case SymbolNums.SOURCE_SINK:
                                icn.number = pnl_css.Add(prj.CssList[item_number]);
                                break;
                            case SymbolNums.PERSON:
                                icn.number = pnl_pexp.Add(prj.PexpList[item_number]);
                                break;
                            case SymbolNums.NOTE:
                                icn.number = pnl_note.Add(prj.NoteList[item_number]);
                                break;
                            default:
                                break;
                        }
                    }
                }
                ld = ld.LevelBelow; 
            }

            // --- Iterate through the AHS list and fix references to elements.
            for (int i = 0; i < prj.AhsList.Count; i++)
            {
                AHSystem ahs = prj.AhsList.Values[i];

                // Fix path/filter references.
                ahs.path_r = pnl_pth.Add(prj.PathList[ahs.path_r]);
                ahs.path_s = pnl_pth.Add(prj.PathList[ahs.path_s]);
                ahs.path_x = pnl_pth.Add(prj.PathList[ahs.path_x]);
            }

            // Store new lists.
            prj.PathList = pnl_pth;
            prj.FilterList = pnl_filt;
            prj.DuctList = pnl_duct;
            prj.JctList = pnl_jct;
            prj.CssList = pnl_css;
            prj.PexpList = pnl_pexp;
            prj.NoteList = pnl_note;
        }

        /// <summary>
        /// Two sweeps over the sketch interior. Paths, zones, sources and ducts are fixed first and
        /// junctions second, because jct_fix reads duct end links that duct_fix sets.
        /// </summary>
        private void level_fix()
        {
            int t3;
            int rws, cls;

            /* go through and look at the paths, fix any zm/zn's from 
             * eastern edge plotting errors and check paths and junctions 
             * for level errors (assume paths first, then ducts, they don't matter) */
            rws = prj.Height - 2;
            while (rws > 0)
            {
                cls = prj.Width - 1;
                while (cls > 0)     // Cover eastern edge.
                {
                    if (prj.SketchArrays.Paths[rws,cls] > 0)
                    {
                        int pth_ndx = prj.SketchArrays.Paths[rws, cls];
                        // The Sketch layer takes precedence. A duct symbol is looked at only where
                        // the cell has no sketch symbol.
                        if (prj.SketchArrays.Sketch[rws, cls] > 0)
                        {
                            t3 = (int)prj.SketchArrays.Symbols[prj.SketchArrays.Sketch[rws, cls]];
                            if ((t3 & (int)Symbold.PA_gen) != 0)
                                path_fix(pth_ndx, rws, cls);
                            else if ((t3 & (int)Symbold.Z_gen) != 0)
                                zone_fix(pth_ndx, rws, cls);
                            else if ((t3 & (int)Symbold.CS_gen) != 0)
                                css_fix(pth_ndx, rws, cls);
                        }
                        else if (prj.SketchArrays.Ducts[rws, cls] > 0)
                        {
                            t3 = (int)prj.SketchArrays.Symbols[prj.SketchArrays.Ducts[rws, cls]];
                            if ((t3 & (int)Symbold.D_gen) != 0)
                                duct_fix(pth_ndx, rws, cls);
                        }
                    }
                    cls--;
                }
                rws--;
            }
            rws = prj.Height - 2;
            while (rws > 0)
            {
                cls = prj.Width - 1;
                while (cls > 0)
                {
                    if (prj.SketchArrays.Paths[rws, cls] > 0)
                    {
                        int jct_ndx = prj.SketchArrays.Paths[rws, cls];
                        if (prj.SketchArrays.Ducts[rws, cls] > 0)
                        {
                            t3 = (int)prj.SketchArrays.Symbols[prj.SketchArrays.Ducts[rws, cls]];
                            if ((t3 & (int)Symbold.J_gen) != 0)
                                jct_fix(jct_ndx, rws, cls);
                        }
                    }
                cls--;
                }
                rws--;
            }
        }

        /// <summary>Passes along level dimensions for a junction</summary>
        private void jct_fix(int n, int row, int col)
        {
            Duct d;
            Junction j = prj.JctList[n];

            if (prj.SketchArrays.Zones[row, col] == -1)
            {
                j.zn = prj.ambt;
                if(j.jtype==Junction.jct_type.terminal)
                    j.jtype=Junction.jct_type.terminalwithwind;
            }
            else if (prj.SketchArrays.Zones[row, col] > 0)
            {
                j.zn = prj.ZoneList[prj.SketchArrays.Zones[row, col]];
                // Inside a zone the wind settings do not apply, so they are cleared, and a
                // terminal with wind goes back to a plain terminal.
                j.wpp = null;
                j.wPset= j.wPmod = j.wazm = 0.0f;
                if(j.jtype==Junction.jct_type.terminalwithwind)
                    j.jtype=Junction.jct_type.terminal;
            }
            else
                j.zn = null;
            if (j.dd != null)
            {   // if a duct exists, refine (again)
                d = j.dd;
                // Links the duct ends again now that this junction's zone is set.
                duct_fix(prj.DuctList.GetItemNumber(d), row, col);
            }
            if (j.jtype > 0)
            {   // if not a normal junction (can check type directly...)
                // Figure out a size.
                d = null;
                // get duct d
                if (j.dd != null)
                {
                    d = j.dd;
                }
                else
                {
                    // Without a direct link, the first duct with either end at this junction is
                    // used. The flag makes sure d is not reset to null once a match is found.
                    bool blnSearching = false;
                    for (int i = 1; i <= prj.DuctList.Count; i++)
                    {
                        d = prj.DuctList[i];
                        if (d.jm != null)
                            if (d.jm == j)
                            {
                                blnSearching = true;
                                break;
                            }
                        if (d.jn != null)
                            if (d.jn == j)
                            {
                                blnSearching = true;
                                break;
                            }
                        d = null;
                        if (blnSearching) break;
                    }
                    // If the above didn't find it, maybe I have to look above.
                    if (d == null)
                    {   // We have to look at the level above!
                        if (j.ld != null)
                        {
                            if (j.ld.LevelAbove != null)
                            {
                                clsIcon icn;
                                for (int i = 0; i < j.ld.LevelAbove.Icons.Count; i++)
                                {
                                    icn = j.ld.LevelAbove.Icons[i];
                                    if ((icn.icon >= (int)SymbolNums.g_2_s &&
                                          icn.icon <= (int)SymbolNums.g_2_w) ||
                                           icn.icon == (int)SymbolNums.termup)
                                    {
                                        if (icn.row == row && icn.col == col)
                                            if (icn.number > 0)
                                            {
                                                d = prj.JctList[icn.number].dd;
                                            }
                                    }
                                }
                            }
                        }
                    }
                }
                if (d != null)
                {
                    // Duct element types not listed here leave Ad unchanged.
                    switch (d.dfe.afeType)
                    {
                        default:    // unknown, ignore
                            break;
                        case typed_afe.enumAfe_type.DD_DWC:
                            {
                                dd_dwc dwc = (dd_dwc)d.dfe;
                                j.Ad = dwc.dd.area;
                                break;
                            }
                        case typed_afe.enumAfe_type.DD_PLR:
                            {
                                pl_orfc orf = (pl_orfc)d.dfe;
                                j.Ad = orf.Area;
                                break;
                            }
                        case typed_afe.enumAfe_type.DD_FCN:
                            {
                                pl_fcn fcn = (pl_fcn)d.dfe;
                                j.Ad = fcn.dd.area;
                                break;
                            }
                        case typed_afe.enumAfe_type.DD_QCN:
                            {
                                pl_qcn qcn = (pl_qcn)d.dfe;
                                j.Ad = qcn.dd.area;
                                break;
                            }
                        case typed_afe.enumAfe_type.DD_FAN:
                            {
                                fn_fan d_fan = (fn_fan)d.dfe;
                                j.Ad = d_fan.dd.area;
                                break;
                            }
                        case typed_afe.enumAfe_type.DD_CMF:
                            {
                                fn_cmf d_cmf = (fn_cmf)d.dfe;
                                j.Ad = d_cmf.dd.area;
                                break;
                            }
                        case typed_afe.enumAfe_type.DD_CVF:
                            {
                                fn_cvf d_cvf = (fn_cvf)d.dfe;
                                j.Ad = d_cvf.dd.area;
                                break;
                            }
                        case typed_afe.enumAfe_type.DD_BDF:
                            {
                                pl_bdf bdf = (pl_bdf)d.dfe;
                                j.Ad = bdf.dd.area;
                                break;
                            }
                        case typed_afe.enumAfe_type.DD_BDQ:
                            {
                                pl_bdq bdq = (pl_bdq)d.dfe;
                                j.Ad = bdq.dd.area;
                                break;
                            }
                    }   // End switch.
                }
                else   // there is no duct
                    j.Ad = (float)0.0314;
            }
        }

        /// <summary>don't use plot values for duct (has orientation and possibly plot symbol issues...)</summary>
        private void duct_fix(int nr, int row, int col)
        {
            Duct d = prj.DuctList[nr];
            int tmp_i, tmp_j;
            tmp_i = tmp_j = 0;

            switch (d.dir)
            {
                case Path.path_direction.StoN:      // N->S
                    prj.SketchArrays.Ducts[row, col] = (byte)SymbolNums.duct_ns;
                    d.icon = (byte)SymbolNums.duct_ns;
                    tmp_i = prj.SketchArrays.duct_follow(Junction.term_dir.N, prj.SketchArrays.Ducts, prj.SketchArrays.Paths, row, col, nr);
                    tmp_j = prj.SketchArrays.duct_follow(Junction.term_dir.S, prj.SketchArrays.Ducts, prj.SketchArrays.Paths, row, col, nr);
                    break;

                case Path.path_direction.WtoE:      // W->E
                    prj.SketchArrays.Ducts[row, col] = (byte)SymbolNums.duct_we;
                    d.icon = (byte)SymbolNums.duct_we;
                    tmp_i = prj.SketchArrays.duct_follow(Junction.term_dir.W, prj.SketchArrays.Ducts, prj.SketchArrays.Paths, row, col, nr);
                    tmp_j = prj.SketchArrays.duct_follow(Junction.term_dir.E, prj.SketchArrays.Ducts, prj.SketchArrays.Paths, row, col, nr);
                    break;

                case Path.path_direction.up:       // U: vertical stack
                    tmp_i = prj.SketchArrays.SLPaths[row, col];
                    tmp_j = prj.SketchArrays.Paths[row, col];
                    break;

                case Path.path_direction.NtoS:      // S->N
                    prj.SketchArrays.Ducts[row, col] = (byte)SymbolNums.duct_sn;
                    d.icon = (byte)SymbolNums.duct_sn;
                    tmp_i = prj.SketchArrays.duct_follow(Junction.term_dir.S, prj.SketchArrays.Ducts, prj.SketchArrays.Paths, row, col, nr);
                    tmp_j = prj.SketchArrays.duct_follow(Junction.term_dir.N, prj.SketchArrays.Ducts, prj.SketchArrays.Paths, row, col, nr);
                    break;

                case Path.path_direction.EtoW:      // E->W
                    prj.SketchArrays.Ducts[row, col] = (byte)SymbolNums.duct_ew;
                    d.icon = (byte)SymbolNums.duct_ew;
                    tmp_i = prj.SketchArrays.duct_follow(Junction.term_dir.E, prj.SketchArrays.Ducts, prj.SketchArrays.Paths, row, col, nr);
                    tmp_j = prj.SketchArrays.duct_follow(Junction.term_dir.W, prj.SketchArrays.Ducts, prj.SketchArrays.Paths, row, col, nr);
                    break;

                case Path.path_direction.down:       // D: vertical stack
                    tmp_i = prj.SketchArrays.Paths[row, col];
                    tmp_j = prj.SketchArrays.SLPaths[row, col];
                    break;
            }

            // An index of 0 or less means no junction was found at that end, and the link is
            // cleared.
            if (tmp_i > 0)
                d.jn = prj.JctList[tmp_i];
            else
                d.jn = null;

            if (tmp_j > 0)
                d.jm = prj.JctList[tmp_j];
            else
                d.jm = null;
        }

        /// <summary>Passes along level dimensions for a css</summary>
        private void css_fix(int n, int row, int col)
        {
            SourceSink s = prj.CssList[n];
            if (prj.SketchArrays.Zones[row, col] > 0)
                s.zone = prj.ZoneList[prj.SketchArrays.Zones[row, col]];
            else
                s.zone = null;
        }

        /// <summary>Passes along level dimensions for a zone</summary>
        private void zone_fix(int n, int row, int col)
        {
            int t1 = prj.SketchArrays.Sketch[row, col];
            if (t1 != (int)SymbolNums.ROOM) return;

            Zone z = prj.ZoneList[n];
            /* check to see if the level dimensions are 
             * consistnent and report a message and fix if not */
            if (z.pld != prj.SketchArrays.CurrentLevel)
            {
                clsProject.MessagePasser.RaiseError(1, "Possible level error for zone " + prj.ZoneList.GetItemNumber(z)+ " fixed");
                z.pld = prj.SketchArrays.CurrentLevel;
            }
        }

        /// <summary>Passes along level dimensions for a path</summary>
        private void path_fix(int n, int row, int col)
        {
            // do nothing for a simple AHS element
            int t1 = prj.SketchArrays.Sketch[row, col];
            if (t1 == (int)SymbolNums.AHS) return;

            Path p = prj.PathList[n];
            if (t1 == (int)SymbolNums.SUPPLY)
            {
                if (prj.SketchArrays.Zones[row, col] > 0)
                    p.zm = prj.ZoneList[prj.SketchArrays.Zones[row, col]];
                else
                    p.zm = null;
            }
            else if (t1 == (int)SymbolNums.RETURN)
            {
                if (prj.SketchArrays.Zones[row, col] > 0)
                    p.zn = prj.ZoneList[prj.SketchArrays.Zones[row, col]];
                else
                    p.zn = null;
            }
            else  // generic path
            {
                path_dir(p, row, col);
                /* get rid of leftover wind properties if not a 
                * path connected to ambient; fixes path graphics errors */
                if (p.zm != prj.ambt && p.zn != prj.ambt)
                {
                    p.WIND = false;
                    p.wp = null;
                    p.wPset = 0.0f;
                    p.wPmod = 0.0f;
                    p.wazm = 0.0f;
                }
            }
            /* check to see if the level dimensions are 
             * consistnent and report a message and fix if not */
            if (p.ld != prj.SketchArrays.CurrentLevel)
            {
                clsProject.MessagePasser.RaiseError(1, "Possible level error for path " + prj.PathList.GetItemNumber(p) + " fixed");
                p.ld = prj.SketchArrays.CurrentLevel;
            }
        }

        /// <summary>compute for a path the zone/direction of flow convention</summary>
        /// <remarks>fixes 'randomly' placed room-room paths</remarks>
        private void path_dir(Path path, int row, int col)
        {
            int t1, t2;
            t1 = t2 = 0;

            switch (path.dir)
            {
                case Path.path_direction.StoN:      // N->S
                    t1 = prj.SketchArrays.Zones[row + 1, col];
                    t2 = prj.SketchArrays.Zones[row - 1, col];
                    break;

                case Path.path_direction.WtoE:      // W->E
                    t1 = prj.SketchArrays.Zones[row, col - 1];
                    t2 = prj.SketchArrays.Zones[row, col + 1];
                    break;

                // Vertical paths take one side from the level below (SL arrays) and the other from
                // this level.
                case Path.path_direction.up:       // U: vertical stack W->E
                    t1 = prj.SketchArrays.SLZones[row, col];
                    t2 = prj.SketchArrays.Zones[row, col];
/* Indicates need for 'floor' plot from above at this location. */
                    break;

                case Path.path_direction.NtoS:      // S->N
                    t1 = prj.SketchArrays.Zones[row - 1, col];
                    t2 = prj.SketchArrays.Zones[row + 1, col];
                    break;

                case Path.path_direction.EtoW:      // E->W
                    t1 = prj.SketchArrays.Zones[row, col + 1];
                    t2 = prj.SketchArrays.Zones[row, col - 1];
                    break;

                case Path.path_direction.down:       // D: vertical stack W->E
                    t1 = prj.SketchArrays.Zones[row, col];
                    t2 = prj.SketchArrays.SLZones[row, col];
                    break;
            }
            if (t1 == -1)
                path.zn = prj.ambt;
            else if (t1 == -3)
                path.zn = null;
            else if (t1 > 0)
                path.zn = prj.ZoneList[t1];
            else
                path.zn = null;

            if (t2 == -1)
            {
                path.zm = prj.ambt;
            }
            else if (t2 == -3)
            {
                path.zm = null;
            }
            else if (t2 > 0)
            {
                path.zm = prj.ZoneList[t2];
            }
            else
                path.zm = null;

        }

        /// <summary>
        /// Projects P onto the zone's axis and accepts it when the projection lies between 0 and
        /// the axis length, give or take 0.005. Example: an axis 4 m long accepts a projection of
        /// 4.004 and rejects 4.01. Distance off the line is not tested. A zero-length axis would
        /// divide by zero, and geom_check rejects those first.
        /// </summary>
        private bool PointOnAxis(Zone zone, Vertex P)
        {
            bool PointIsOnAxis = true;
            float tol = 0.005f; //often points are on the max end of the zone and round off causes it to miss
            // For a given 3D point P and a given 1D zone axis with end points P1 and P2, this routine determines

            // whether P is on that axis within the limits of the end points.
            Vertex U = new Vertex();
            Vertex V = new Vertex();
            Vertex W = new Vertex();

            // This vector should be aligned with the 1D zone axis.
            U.x = zone.X2 - zone.X1;
            U.y = zone.Y2 - zone.Y1;
            U.z = zone.H2 - zone.H1;
            float lenU = U.ComputeVectorLength();
            //unit vector parallel to U
            V.x = U.x / lenU;
            V.y = U.y / lenU;
            V.z = U.z / lenU;

            // This vector am associated with the given point P.
            W.x = P.x - zone.X1;
            W.y = P.y - zone.Y1;
            W.z = P.z - zone.H1;

            // This is the scalar projection of the P vector onto the vector V which lies on the 1D axis.
            float lenW = W.ComputeDotProduct(V);
            //check to see if it is within the limits of the end points of the axis
            if (lenW < 0.0f - tol  || lenW > lenU + tol)      // The given point lies outside the 1D axis line segment.
            {
                PointIsOnAxis = false;
            }

            return PointIsOnAxis;
        }
        
        /// <summary>Checks source element placement and defined extent relative to the geometry of other mass flow or energy exchange sources and with the location of 1D zone links.</summary>
        /// <returns>Returns true if there is an error.</returns>        
        private bool geom_check()
        {
            int i;
            Vertex P = new Vertex();
            Vertex V = new Vertex();
            float module;
            float tol = 0.01f;

            // First check for defined 1D axes on some or all of the zones themselves.
            foreach (Zone z in this.prj.ZoneList)
            {
                if (z != null)
                {
                    if (z.cdaxis != 0)          // This zone has a defined d1 axis.
                    {
                        V.x = z.X2 - z.X1;
                        V.y = z.Y2 - z.Y1;
                        V.z = z.H2 - z.H1;
                        module = V.ComputeVectorLength();
                        // Axes shorter than 0.01 m are an error; shorter than 1 m is only a
                        // warning.
                        if (module < tol) 
                        {
                            clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2} {3} {4}",
                                                          "Zone ", prj.ZoneList.GetItemNumber(z), "1D axis length (", 
                                                            module, " m) must be greater than 0.01 m."));
                            return false;
                        }
                        if (module < 1.0) 
                        {
                            clsProject.MessagePasser.RaiseError(1, String.Format("{0} {1} {2} {3} {4}", 
                                                          "Zone ", prj.ZoneList.GetItemNumber(z), "1D axis length (", 
                                                          module, " m) is less than 1.0 m."));
                        }
                        // A cell length under 0.01 m only gives a warning and does not stop the
                        // check.
                        if (z.celldx < tol)
                        {
                            clsProject.MessagePasser.RaiseError(1, String.Format("{0} {1} {2}{3} {4}", 
                                                          "Zone ", prj.ZoneList.GetItemNumber(z), "1D cell length (", 
                                                          z.celldx, " m) is less than 0.01 m."));
                        }
                        if (z.axialD < 0.0)
                        {
                            clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2}", 
                                                        "Zone ", prj.ZoneList.GetItemNumber(z), " axial diffusion coef. must be greater than 0.0."));
                            return false;
                        }
                    }   // End 1D present.
                }
            }   // Next zone.

             

            // Now check source extents against any 1D axes.
            foreach (SourceSink s in this.prj.CssList)
            {
                // Get the zone to which the source elements applies.
                Zone z = s.zone;

               // Does it have a 1D visual-debug axis defined?
                if (z.cdaxis != 0)
                {
                    P.x = s.Xmin;
                    P.y = s.Ymin;
                    P.z = s.Hmin;
                    // Here determine if the given point lies on the axis line with the given end points.
                    if (!PointOnAxis(z, P))
                    {
                        clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2}", "Source ", prj.CssList.GetItemNumber(s), "Min point not located within extent of 1D zone axis."));
                        return false;
                    }

                    P.x = s.Xmax;
                    P.y = s.Ymax;
                    P.z = s.Hmax;
                    // Here determine if the given point lies on the axis line with the given end points.
                    if (!PointOnAxis(z, P))
                    {
                        clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2}", "Source ", prj.CssList.GetItemNumber(s), "Max point not located within extent of 1D zone axis."));
                        return false;
                    }
                }
            }   // Next source.

            // Now check junction locations against any 1D axes.
            foreach (Junction j in prj.JctList)
            {
                // Get the zone to which the junction applies.
                Zone z = j.zn;

                // Does it have a 1D visual-debug axis defined?
                if (z.cdaxis != 0)
                {
                    P.x = j.X;
                    P.y = j.Y;

                    // user-specified relative height
                    P.z = (float) (j.relHt);

                    // Here determine if the given point lies on the axis line with the given end points.
                    if (!PointOnAxis(z, P))
                    {
                        if (j.jtype == Junction.jct_type.junction)
                        {
                            clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2}", 
                                                       "Junction ", prj.JctList.GetItemNumber(j), "location not within extent of 1D zone axis."));
                        }
                        else
                        {
                            clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2}", 
                                                       "Terminal ", prj.JctList.GetItemNumber(j), "location not within extent of 1D zone axis."));
                        }
                        return false;
                    }
                }

            }   // Next junction.

            foreach (baseControl p in prj.CtrlList)
            {
                // Need to check ct_sns only.
                if (p.control_type == baseControl.controlType.CT_SNS)
                {
                    ct_sns ct = (ct_sns)p;
                    // Only pay attention to zone type.
                    if (ct.stype == ct_sns.sensorType.zone)
                    {
                        Zone z = (Zone)ct.src;
                        if (z.cdaxis != 0)          // This zone has a defimed d1 axis.
                        {
                            if (ct.S_CELL)
                            {
                                P.x = ct.X;
                                P.y = ct.Y;

                                // Sensor cell size is given absolute height
                                P.z = (float)ct.relHt;

                                // Here determine if the given point lies on the axis line with the given end points.
                                if (!PointOnAxis(z, P))
                                {
                                    clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2}", 
                                                        "Sensor ", prj.CtrlList.GetItemNumber(p), "location not within extent of 1D zone axis."));
                                    return false;
                                }
                            }   // Cell size is required.
                        }
                    }   // Zone type sensor.
                }   //  Sensor control.
            }   // Next control.

            foreach (Path p in prj.PathList)
            {
                // Both ends of each path are checked: i = 0 is zn, i = 1 is zm.
                for (i = 0; i <= 1; i++)
                {
                    Zone z;

                    if (i == 0) z = p.zn;
                    else z = p.zm;

                    // Note that route can only get loaded with 1D axis zone.
                    if (z.cdaxis != 0)
                    {
                        P.x = p.X;
                        P.y = p.Y;

                        // Plane2 for all - connection is at floor.
                        P.z = (float)p.relHt;

                        // Here determine if the given point lies on the axis line with the given end points.
                        if (!PointOnAxis(z, P))
                        {
                            string strPathType;

                            if (p.icon == (int)SymbolNums.SUPPLY)
                                strPathType = "Supply";
                            else if (p.icon == (int) SymbolNums.RETURN)
                                strPathType = "Return";
                            else 
                                strPathType = "Path";

                            clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2}", strPathType, prj.PathList.GetItemNumber(p), "location not within extent of 1D zone axis."));
                            return false;
                        }
                        // --- DISCIPLINE: ALL POSSIBLE ERRORS MUST return false OR true AND MESSAGE OTHERWISE CAUGHT ERROR IS REPORTED AT WRONG LOCATION.
                    }
                }   // Next path endpoint.
                // --- DISCIPLINE: ALL POSSIBLE ERRORS MUST return false OR true AND MESSAGE OTHERWISE CAUGHT ERROR IS REPORTED AT WRONG LOCATION.
            }   // Next path.

            foreach (OccupancySchedule p in prj.OccDaySchedList)
            {
                // The loop stops one before the last data point, so the final point is not tested.
                for (i = 0; i < p.DataPoints.Count - 1; i++)
                {
                    Zone z;
                    z = p.DataPoints.Values[i].zone;
                    if (z != null)
                        if (z.cdaxis != 0)
                        {
                            P.x = p.DataPoints.Values[i].X;
                            P.y = p.DataPoints.Values[i].Y;
                            P.z = (float)p.DataPoints.Values[i].relHt;
                            // Here determine if the given point lies on the axis line with the given end points.
                            if (!PointOnAxis(z, P))
                            {
                                // this message will be seen when validating and calculating CTM problems.
                                // more appropriate here that probably somewhere else.
                                clsProject.MessagePasser.RaiseError(2, String.Format("{0} {1} {2} {3} {4} {5} {6} {7} {8}", 
                                                            "Occupancy Schedule:", p.Name, "at time", ContamBase.nsTime.TimeUtilities.IntTimeToStringTime(p.DataPoints.Values[i].time), 
                                                            "Level:", z.pld.Name, "Zone:", z.name, Environment.NewLine + "Location not within extent of 1D zone axis."));
                            
                                
                                return false;
                            }
                        }
                }   // Next datapoint.
            }   // Next occupancy schedule.
            return true;
        }

        /// <summary>/* checks terminal direction -- looks for a duct with a direction */</summary>
        /// <returns>returns true on an error</returns>
        private bool term_dir_fix()
        {
            ILevel pla = prj.SketchArrays.CurrentLevel;

            ILevel ld = prj.levels.Bottom;
            while (ld != null)
            {
                prj.SketchArrays.level_set(ld);
                // Ignore edges.
                for (int i_n = 1; i_n <= prj.Height - 1; i_n++)
                    for (int j_n = 1; j_n <= prj.Width - 1; j_n++)
                    {
                        Junction j;
                        // Join down or horizontal T - auto/undefined orientation.
                        if (prj.SketchArrays.Ducts[i_n, j_n] == (int)SymbolNums.termdn1)
                        {
                            j = prj.JctList[prj.SketchArrays.Paths[i_n, j_n]];

                            if (prj.SketchArrays.Ducts[i_n - 1, j_n] != 0)
                                j.fdir = Path.path_direction.NtoS;
                            else if (prj.SketchArrays.Ducts[i_n + 1, j_n] != 0)
                                j.fdir = Path.path_direction.StoN;
                            else if (prj.SketchArrays.Ducts[i_n, j_n + 1] != 0)
                                j.fdir = Path.path_direction.EtoW;
                            else if (prj.SketchArrays.Ducts[i_n, j_n - 1] != 0)
                                j.fdir = Path.path_direction.WtoE;
                        }
                        // Join down horizontal stack terminals.
                        else if (prj.SketchArrays.Ducts[i_n, j_n] == (int)SymbolNums.termdn2)
                        {
                            j = prj.JctList[prj.SketchArrays.Paths[i_n, j_n]];
                            j.fdir = Path.path_direction.down;
                        }
                        // Join up horizontal stack terminals.
                        else if (prj.SketchArrays.Ducts[i_n, j_n] == (int)SymbolNums.termup)
                        {
                            j = prj.JctList[prj.SketchArrays.Paths[i_n, j_n]];
                            j.fdir = Path.path_direction.up;
                        }
                    }   // Next cell.
                ld = ld.LevelAbove;
            }   // Next level.
            // Reset the active level to the way it was.
            prj.SketchArrays.level_set(pla);
            return true;
        }
        
        /// <summary>tests for correct header syntax for CTM data file</summary>
        private bool wth_test(string name, int filetype, ref int first, ref int last)
        {
            // Check for proper header.
            string[] filenameid = {"WeatherFile", "SpeciesFile" };
            bool err;
            string tmpstr = null;
            StreamReader fs;
            err = false;

            fs = FileIO.GetInputStream(name);
            try
            {                
                clsBribemexReader Bribemex = new clsBribemexReader(fs, false);

                tmpstr = Bribemex.ReadString();     // 'weatherfile' keyword
                if (tmpstr != filenameid[filetype])
                    err = true;
                tmpstr = Bribemex.ReadString();       // 'wthprgmname' keyword
                if (tmpstr != "ContamW")
                    err = true;
                tmpstr = Bribemex.ReadString();       // 'wthprgmver' keyword
                if (tmpstr != "2.0")
                    err = true;
                if (err)
                {
                    Bribemex.Rewind();
                    tmpstr = Bribemex.ReadString(clsBribemexReader.ReadTypes.restofthisline);
                    /* put error message on screen */
                    clsProject.MessagePasser.RaiseError(1, "Invalid header data: " + tmpstr);
                }
                else // get first and last days
                {
                    tmpstr = Bribemex.ReadString(clsBribemexReader.ReadTypes.allofnextline); // skip the next line
                    first = DateUtilities.StringDateXToIntDateX(Bribemex.ReadString(clsBribemexReader.ReadTypes.firstwordnextline));
                    last = DateUtilities.StringDateXToIntDateX(Bribemex.ReadString());
                }
            }
            finally
            {
                if (fs != null)
                    fs.Dispose();
            }
            return (err);
        }

        /// <summary>clear pointers to control elements; used when validating model to maintain consistency</summary>
        private void clear_pc()
        {
            // clear pointers to controls on zone list
            int h = 1;
            while (h <= prj.ZoneList.Count)
            {
                Zone z = prj.ZoneList[h];
                if (z != null)
                    z.ctrl = null;
                h++;
            }

            // clear pointers to controls on path list
            h = 1;
            while (h <= prj.PathList.Count)
            {
                Path p = prj.PathList[h];
                if (p != null) p.ctrl = null;
                h++;
            }

            // clear pointers to controls on junction list
            h = 1;
            while (h <= prj.JctList.Count)
            {
                Junction j = prj.JctList[h];
                if (j != null) j.ctrl = null;
                h++;
            }

            // clear pointers to controls on duct list
            h = 1;
            while (h <= prj.DuctList.Count)
            {
                Duct d = prj.DuctList[h];
                if (d != null) d.ctrl = null;
                h++;
            }

            // clear pointers to control nodes used in linkages
            h = 1;
            while (h <= prj.CtrlList.Count)
            {
                baseControl p = prj.CtrlList[h];
                if (p != null)
                {
                    if (p.control_type != baseControl.controlType.CT_SPH)
                        p.cInputNode1 = p.cInputNode2 = null;
                    
                    if ((p.control_type == baseControl.controlType.CT_SUM) ||
                        (p.control_type == baseControl.controlType.CT_AVG) ||
                        (p.control_type == baseControl.controlType.CT_MAX) ||
                        (p.control_type == baseControl.controlType.CT_MIN))
                    {
                        ct_sumavg q = (ct_sumavg)p;
                        q.Nodes.Clear();
                    }
                }
                h++;
            }
        }
        #region "Zone Pack"
        
        /// <summary>Removes 'stray' zones</summary>
        private void zones_pack()
        {
            Zone z;
            ILevel ld;
            clsIcon icn;
            List<int> z_sup = new List<int>();

            IconList<Zone> zlist = new IconList<Zone>();

            // Build new list from all rooms && from AHS definitions (okay, these are rooms).
            ld = prj.levels.Top;
            while (ld != null)
            {
                // AHS numbers are gathered per level, and their return and supply zones are added
                // after that level's rooms.
                z_sup.Clear();

                for (int i = 0; i < ld.Icons.Count; i++)
                {
                    icn = ld.Icons[i];

                    if (icn.icon == (int)SymbolNums.ROOM)
                    {
                        if (icn.number > 0)
                        {
                            z = prj.ZoneList[icn.number];
                            zlist.Add(z);
                        }
                    }
                    else if (icn.icon == (int)SymbolNums.AHS)
                    {
                        if (icn.number > 0)
                            z_sup.Add(icn.number);
                    }
                }

                // Add in any zones associated with simple AHS systems located on this level.
                for (int i = 0; i < z_sup.Count; i++)
                {
                    AHSystem s = prj.AhsList.Values[z_sup[i]-1];
                    zlist.Add(prj.ZoneList[s.zone_r]);
                    zlist.Add(prj.ZoneList[s.zone_s]);
                }
                ld = ld.LevelBelow;
            }
            // Fix references.
            ld = prj.levels.Top;
            while (ld != null)
            {
                for (int i = 0; i < ld.Icons.Count; i++)
                {
                    icn = ld.Icons[i];
                    if ((icn.icon == (int)SymbolNums.ROOM || icn.icon == (int)SymbolNums.HALLWAY) && ((int)icn.number > 0))
                    {
                        // Reads the old list, which is replaced only after this loop.
                        z = prj.ZoneList[icn.number];
                        icn.number = zlist.GetItemNumber(z);
                    }
                }
                ld = ld.LevelBelow;
            }
            // Setup new list.
            prj.ZoneList = zlist;
        }
        
        #endregion

        /// <summary>
        /// Checks one control icon against what sits next to it. Sensors (flag 1) must point at the
        /// element in the adjacent cell picked by the symbol. Actuators (flag 2) must face a known
        /// kind of element or a control. Super nodes then pass the element under them to their
        /// sensor subnodes. Returns true on error.
        /// </summary>
        private bool csa_check(short row, short col)
        {
            baseControl p;
            bool er;
            int cnt_ndx = prj.SketchArrays.Ctrls[row, col];
            byte cnt_type = prj.SketchArrays.Links[row, col];
            p = prj.CtrlList[cnt_ndx];
            er = false;
            int flag = 0;
            int pside = 0;
            short r1 = row;
            short c1 = col;

            switch ((SymbolNums)cnt_type )
            {
                case SymbolNums.CTRL_OUT:
                case SymbolNums.CTRL_NODE:
                case SymbolNums.SUPER_N:
                    flag = 3; break;
                case SymbolNums.SENSE_TEMP:
                    // The symbol picks which neighbour cell to look at (r1, c1), and pside records
                    // which side the actuator is on for act_ctrl.
                    flag = 2; r1--; pside = 0; break;
                case SymbolNums.SENSE_HUMD:
                    flag = 2; c1++; pside = 1; break;
                case SymbolNums.SENSE_FLOW:
                    flag = 2; r1++; pside = 0; break;
                case SymbolNums.SENSE_OBSD:
                    flag = 2; c1--; pside = 1; break;
                case SymbolNums.SENSE_TMPD:
                    flag = 1; r1--; break;
                case SymbolNums.SENSE_HUMD1:
                    flag = 1; c1++; break;
                case SymbolNums.SENSE_FLOW1:
                    flag = 1; r1++; break;
                case SymbolNums.SENSE_OBSD1:
                    flag = 1; c1--; break;
                default:
                    flag = 0; break;
            }   // End switch.

            // Deal with control sensors.
            if (flag == 1)
            {
                // Sensors may be connected to a door, path, or zone.
                ct_sns csn_p = (ct_sns)p;

                int path = prj.SketchArrays.Paths[r1, c1];
                int symb = prj.SketchArrays.Ducts[r1, c1];
                if (symb == 0) symb = prj.SketchArrays.Sketch[r1, c1];
                switch ((SymbolNums)symb)
                {
                    case SymbolNums.ROOM:
                    case SymbolNums.HALLWAY:
                        if (csn_p.src == prj.ZoneList[path]) break;
                        er = true;
                        break;
                    case SymbolNums.AHS:
                        // AHS icon numbers are 1-based against the 0-based Values list.
                        AHSystem ahs = prj.AhsList.Values[path - 1];
                        if (csn_p.src == prj.PathList[ahs.path_r])
                        {
                            break;
                        }
                        er = true;
                        break;
                    case SymbolNums.g_2_n:
                    case SymbolNums.g_2_e:
                    case SymbolNums.g_2_s:
                    case SymbolNums.g_2_w:
                    case SymbolNums.termdn1:
                    case SymbolNums.termdn2:
                    case SymbolNums.termup:
                        if (csn_p.src == prj.JctList[path]) break;
                        er = true;
                        break;
                    case SymbolNums.duct_ew:
                    case SymbolNums.duct_ns:
                    case SymbolNums.duct_we:
                    case SymbolNums.duct_sn:
                        if (csn_p.src == prj.DuctList[path]) break;
                        er = true;
                        break;
                    case SymbolNums.PERSON:
                        if (csn_p.src == prj.PexpList[path]) break;
                        er = true;
                        break;
                    case SymbolNums.ROOM_WIFILT:
                    case SymbolNums.ROOM_OFFILT:
                    case SymbolNums.ROOM_WIOFFILT:
                    case SymbolNums.HALL_WIFILT:
                    case SymbolNums.HALL_OFFILT:
                    case SymbolNums.HALL_WIOFFILT:
                    case SymbolNums.DOOR:
                    case SymbolNums.DOOR_FILT:
                    case SymbolNums.SUPPLY:
                    case SymbolNums.RETURN:
                        if (csn_p.src == prj.PathList[path]) break;
                        er = true;
                        break;
                    case SymbolNums.AMBIENT:
                        if (csn_p.src == prj.ambt) break;
                        er = true;
                        break;
                    default:
                        // try for zone
                        path = prj.SketchArrays.Zones[row, col];
                        if (csn_p.src != prj.ZoneList[path] && csn_p.src != prj.ambt)
                            er = true;
                        break;
                }   // End switch.
            }
            else if (flag == 2)
            {
                // An actuator can be connected to a path, zone, junction, 
                // duct, or control and sensor
                int path = prj.SketchArrays.Paths[r1, c1];
                int symb = prj.SketchArrays.Ducts[r1, c1];
                if (symb == 0) symb = prj.SketchArrays.Sketch[r1, c1];
                // For actuators the lookup falls back from duct to sketch to link layer, so a
                // neighbouring control icon is found as well.
                if (symb == 0) symb = prj.SketchArrays.Links[r1, c1];
                switch ((SymbolNums)symb )
                {
                    case SymbolNums.RETURN:
                    case SymbolNums.SUPPLY:
                        break;
                    case SymbolNums.AHS:
                        break;
                    case SymbolNums.g_2_n:
                    case SymbolNums.g_2_e:
                    case SymbolNums.g_2_s:
                    case SymbolNums.g_2_w:
                    case SymbolNums.termdn1:
                    case SymbolNums.termdn2:
                    case SymbolNums.termup:
                        break;
                    case SymbolNums.ROOM:
                    case SymbolNums.HALLWAY:
                    case SymbolNums.ROOM_WIFILT:
                    case SymbolNums.ROOM_OFFILT:
                    case SymbolNums.ROOM_WIOFFILT:
                    case SymbolNums.HALL_WIFILT:
                    case SymbolNums.HALL_OFFILT:
                    case SymbolNums.HALL_WIOFFILT:
                    case SymbolNums.DOOR:
                    case SymbolNums.DOOR_FILT:
                        break;
                    case SymbolNums.duct_ew:
                    case SymbolNums.duct_ns:
                    case SymbolNums.duct_we:
                    case SymbolNums.duct_sn:
                        break;
                    case SymbolNums.SOURCE_SINK:
                        break;
                    case SymbolNums.CTRL_OUT:
                    case SymbolNums.CTRL_NODE:
                    case SymbolNums.SUPER_N:
                        path = prj.SketchArrays.Ctrls[r1, c1];
                        p = prj.CtrlList[path];
                        // A neighbour control with three or more inputs is accepted without an
                        // act_ctrl check.
                        if (p.inreq >= 3) break;
                        er = prj.SketchArrays.act_ctrl(path, cnt_ndx,
                                                        pside);
                        break;
                    default:
                        er = true;
                        clsProject.MessagePasser.RaiseError(2, "NO (or incorrect) icon next to actuator");
                        break;
                }
            }

            // If this is a super node, update sub-node info.
            if (cnt_type == (byte) SymbolNums.SUPER_N)
            {
                ct_sup s = (ct_sup)p;
                // Major symbol (zone, path, duct).
                int path = prj.SketchArrays.Zones[row, col];
                // Minor symbol.
                int symb = prj.SketchArrays.Ducts[row, col];

                // Update all the subcontrols.
                if (s.sctrle != null)
                    if (s.sctrle.CF_SNS)
                    {
                        // Which type of element is this?
                        switch ((SymbolNums)symb)
                        {
                            case SymbolNums.g_2_n:
                            case SymbolNums.g_2_e:
                            case SymbolNums.g_2_s:
                            case SymbolNums.g_2_w:
                                path = prj.SketchArrays.Paths[row, col];
                                break;
                        }
                        // Only do anything if a valid value found.
                        if (path > 0 || path == -1)
                        {
                            // Get the pseudo node list.
                            IconList<baseControl> pnl = s.pnl;
                            int ni = s.sctrle.pnl.Count;
                            for (int i = 1; i <= ni; i++)
                            {
                                p = pnl[i];
                                // Then it's a sensor and we need to update things.
                                if (p.control_type == baseControl.controlType.CT_SNS)
                                {
                                    ct_sns sn = (ct_sns)p;
                                    sn.source = path;
                                    if(sn.stype==ct_sns.sensorType.zone)
                                    {
                                        if (path == -1)
                                            sn.src = prj.ambt;
                                        else
                                            sn.src = prj.ZoneList[path];
                                    }
                                    else
                                        sn.src = prj.JctList[path];
                                }   // End update sensor loop.
                            }   // Next phantom node.
                        }   // Update sub-controls.
                    }
            }   // Block for super controls.
            return er;
        }

        /// <summary>
        /// Checks one level: zone fill, ambient placement, paths and junctions, icons without
        /// elements, undefined CVF or DVF controls, and actuator links. The "zone not defined"
        /// message is added only once per level. An error found stays found.
        /// </summary>
        private bool level_check()
        {
            int t1, t2;
            short row, col;
            bool err = false;

            // Zones.
            prj.SketchArrays.walls_set(false);
            // A failure while setting zones ends the level check at once, because the later checks
            // read the Zones array.
            err = prj.SketchArrays.zones_set(false, true);
            if (err) return (err);

            // SE symbols
            prj.SketchArrays.SBcolors=new byte[prj.Height,prj.Width];

            bool z_warn_flag = false;

            row = 1;
            while (row <= prj.Height - 2)
            {
                col = 1;
                while (col <= prj.Width - 1)
                {
                    // Don't allow holes between zones.
                    if ((prj.SketchArrays.Zones[row, col] == 0) ||
                    (prj.SketchArrays.Zones[row, col] == -2))
                    {
                        if (!z_warn_flag)
                        {
                            string msg = "At least one zone is not defined on level: " + prj.SketchArrays.CurrentLevel.Name;
                            AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col, msg);
                            z_warn_flag = true;
                            err = true;
                        }
                    }
                    // The volume checks of defined zones run only when sim_mf > 1 and sim_sts is
                    // nonzero, and they add messages without setting err.
                    else if (prj.RunControlData.sim_mf > 1 && prj.RunControlData.sim_sts != 0)
                    {
                        // Check for valid zone volume.
                        if (prj.SketchArrays.Sketch[row, col] == (int)SymbolNums.ROOM &&
                            prj.SketchArrays.Paths[row, col] > 0)
                        {
                            Zone zone = prj.ZoneList[prj.SketchArrays.Zones[row, col]];
                            if (zone.Vol <= 0.0f)
                            {
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                    "The zone named <" + zone.name + "> on level <"
                                    + prj.SketchArrays.CurrentLevel.Name + "> has zero volume.");
                            }
                        }
                        // Check for the same with simple AHS.
                        if (prj.SketchArrays.Sketch[row, col] == (int)SymbolNums.AHS &&
                            prj.SketchArrays.Paths[row, col] > 0)
                        {
                            // AHS icon numbers are 1-based against the 0-based Values list.
                            AHSystem ahs = prj.AhsList.Values[prj.SketchArrays.Paths[row, col] - 1];
                            Zone zone = prj.ZoneList[ahs.zone_r];
                            if (zone.Vol <= 0.0f)
                            {
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                    "The simple AHS named <" + ahs.Name + "> has a return zone with zero volume.");
                            }
                            zone = prj.ZoneList[ahs.zone_s];
                            if (zone.Vol <= 0.0f)
                            {
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                    "The simple AHS named <" + ahs.Name + "> has a supply zone with zero volume.");
                            }
                        }
                    }
                    col++;
                }
                row++;
            }

            row = 1;
            while (row <= prj.Height - 2)
            {
                col = 1;
                while (col <= prj.Width - 1)
                {
                    // Check paths connected to ambient.
                    if (prj.SketchArrays.Sketch[row, col] != 0)
                    {
                        t2 = prj.SketchArrays.Sketch[row, col];
                        t1 = (int)prj.SketchArrays.Symbols[t2];

                        // zone check paths that connect to ambient
                        if (prj.SketchArrays.Zones[row, col] == -1)
                        {
                            if (t2 == (int)SymbolNums.SUPPLY)
                            {
                                err = true;
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "AHS supply not permitted in ambient zone");
                            }
                            else if (t2 == (int)SymbolNums.RETURN)
                            {
                                err = true;
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "AHS return not permitted in ambient zone");
                            }
                            else if ((t1 & (int)Symbold.CS_gen) != 0)
                            {
                                err = true;
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "Contaminant source not permitted in ambient zone");
                            }
                        }

                        // Paths.
                        if ((t1 & (int)Symbold.PA_gen) != 0 && t2 != (int)SymbolNums.AHS &&
                            t2 != (int)SymbolNums.SUPPLY && t2 != (int)SymbolNums.RETURN)
                        {
                            err |= path_check(row, col);
                        }
                    }
                    // Junctions.
                    if (prj.SketchArrays.Ducts[row, col] != 0)
                    {
                        t1 = (int)prj.SketchArrays.Symbols[prj.SketchArrays.Ducts[row, col]];

                        if ((t1 & (int)Symbold.J_gen) != 0)
                        {
                            err |= jct_check(row, col);
                        }
                    }
                    // Sub-level junctions.
                    if (prj.SketchArrays.SLDucts[row, col] != 0)
                    {
                        t1 = (int)prj.SketchArrays.Symbols[prj.SketchArrays.SLDucts[row, col]];
                        if ((t1 & (int)Symbold.J_gen) != 0)
                        {
                            err |= jct_check(row, col);
                        }
                    }
                    col++;
                }
                row++;
            }

            // Check for icons without defined elements.
            row = 1;
            while (row <= prj.Height - 2)
            {
                col = 1;
                while (col <= prj.Width - 1)
                {
                    if (prj.SketchArrays.Paths[row, col] <= 0 && prj.SketchArrays.Sketch[row, col]!=0)
                    {
                        int testval=prj.SketchArrays.Sketch[row,col];
                        switch((SymbolNums) testval)
                        {
                            case SymbolNums.ROOM:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A zone is not defined.");
                                break;

                            case SymbolNums.ROOM_WIFILT:
                            case SymbolNums.ROOM_OFFILT:
                            case SymbolNums.ROOM_WIOFFILT:
                            case SymbolNums.HALL_WIFILT:
                            case SymbolNums.HALL_OFFILT:
                            case SymbolNums.HALL_WIOFFILT:
                            case SymbolNums.DOOR:
                            case SymbolNums.DOOR_FILT:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A path is not defined.");
                                break;

                            case SymbolNums.SUPPLY:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "An AHS supply is not defined.");
                                break;

                            case SymbolNums.RETURN:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "An AHS return is not defined.");
                                break;

                            case SymbolNums.NOTE:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A annotation is not defined.");
                                break;

                            case SymbolNums.AHS:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A simple AHS is not defined.");
                                break;

                            case SymbolNums.PERSON:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A personal exposure is not defined.");
                                break;

                            case SymbolNums.SOURCE_SINK:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A source/sink is not defined.");
                                break;
                        }
                        // Any icon without an element sets err, including symbols that have no
                        // message of their own.
                        err = true;
                    }
                    if (prj.SketchArrays.Paths[row, col] == 0 && prj.SketchArrays.Ducts[row, col] != 0)
                    {
                        // Here specific errors for junctions.  Since these are not associated with paths,
                        // they would never be specifically reported.
                        byte test;
                        test = prj.SketchArrays.Ducts[row, col];

                        switch ((SymbolNums) test )
                        {
                            case SymbolNums.duct_ew:
                            case SymbolNums.duct_ns:
                            case SymbolNums.duct_we:
                            case SymbolNums.duct_sn:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A duct segment is not defined.");
                                break;
                            case SymbolNums.g_2_n:
                            case SymbolNums.g_2_e:
                            case SymbolNums.g_2_s:
                            case SymbolNums.g_2_w:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A duct junction is not defined.");
                                break;
                            case SymbolNums.termdn1:
                            case SymbolNums.termdn2:
                            case SymbolNums.termup:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A duct terminal is not defined.");
                                break;
                        }
                        err = true;
                    }
                    // Controls: Check sensors.
                    if (prj.SketchArrays.Ctrls[row, col] == 0 && prj.SketchArrays.Links[row, col] != 0)
                    {
                        switch ((SymbolNums) prj.SketchArrays.Links[row, col])
                        {
                            case SymbolNums.SENSE_TMPD:
                            case SymbolNums.SENSE_HUMD1:
                            case SymbolNums.SENSE_FLOW1:
                            case SymbolNums.SENSE_OBSD1:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                                "A control sensor is not defined.");
                            break;
                        
                            case SymbolNums.CTRL_NODE:
                            case SymbolNums.CTRL_OUT:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A control node is not defined.");
                            break;
                            case SymbolNums.SUPER_N:
                                AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A super control node is not defined.");
                            break;
                        }
                        err = true;
                    }
                    // Deal with special case of CVF and DVF controls.
                    if (prj.SketchArrays.Links[row,col]==(int) SymbolNums.CTRL_NODE &&
                        prj.SketchArrays.Ctrls[row,col] != 0)
                    {
                        baseControl ct=prj.CtrlList[prj.SketchArrays.Ctrls[row,col]];
                        if(ct != null)
                        {
                            if(ct.control_type==baseControl.controlType.CT_CVF)
                            {
                                ct_cdvf ct_cvf=(ct_cdvf)ct;
                                if(prj.CVFfile.cdvn_test(ct_cvf.Name))
                                {
                                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col, "A CVF control node is not defined.");
                                    err=true;
                                }
                            }
                            else if(ct.control_type==baseControl.controlType.CT_DVF)
                            {
                                ct_cdvf ct_cvf=(ct_cdvf)ct;
                                if(prj.DVFfile.cdvn_test(ct_cvf.Name))
                                {
                                    AddBldgCheckError(prj.SketchArrays.CurrentLevel,row,col, "A DVF control node is not defined.");
                                    err=true;
                                }
                            }
                        }
                    }
                    col++;
                }
                row++;
            }

            // check the actuator connections
            row = 1;
            while (row <= prj.Height - 2)
            {
                col = 1;
                while (col <= prj.Width - 1)
                {
                    if ((prj.SketchArrays.Links[row, col] != 0) &&
                       (csa_check(row, col))) err = true;
                    col++;
                }
                row++;
            }
            return err;
        }

        ///* path_check -- makes sure that none of the paths are ortho across
        // * sublevels or have the same zone on either side of a floor/wall */
        private bool path_check(short row, short col)
        {
            int t2;
            bool err;

            err = false;    // no error found

            t2 = prj.SketchArrays.Walls[row, col];
            if (t2 == 0)     // is a floor
            {
                /* check for floor links on the first sublevel */
                if (prj.SketchArrays.CurrentLevel.LevelBelow == null)
                {
                    /* report the error, path wid, last zone ndx; error loc is next to the zone region */
                    err = true;
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                    "Path is not above a sublevel");
                    return (err);
                }

                // if there's a wall above, then the path is summed across, not supported.
                if (prj.SketchArrays.SLWalls[row, col] !=0 )
                {
                    err = true;
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col, "Path is above a sublevel wall");
                    return (err);
                }

                /* check for the same zone on both sides of the floor, as that's 
                 * not allowed */
                if (prj.SketchArrays.Zones[row, col] == prj.SketchArrays.SLZones[row, col] &&
                      (prj.SketchArrays.Zones[row, col] != -2 && prj.SketchArrays.Zones[row, col] != 0))
                {
                    err = true;
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col, "Same zone on both sides of \"floor\"");
                }
            }
            else if (t2 == (int)SymbolNums.WALL_NS)           // is horizontal wall
            {
                /* check for the same zone on both sides of the wall, as that's 
                 * not allowed */
                if (prj.SketchArrays.Zones[row - 1, col] == prj.SketchArrays.Zones[row + 1, col] &&
                    (prj.SketchArrays.Zones[row - 1, col] != -2 && prj.SketchArrays.Zones[row - 1, col] != 0))
                {
                    /* report the error, path wid, and zone index */
                    err = true;
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                             "Same zone on both sides of wall");
                }
            }
            else if (t2 == (int)SymbolNums.WALL_EW)     // is vertical wall
            {
                /* check for the same zone on both sides of the wall, as that's 
                 * not allowed */
                if (prj.SketchArrays.Zones[row, col-1] == prj.SketchArrays.Zones[row, col+1] &&
                    (prj.SketchArrays.Zones[row, col-1] != -2 && prj.SketchArrays.Zones[row, col-1] != 0))
                {
                    /* report the error, path wid, and zone index */
                    err = true;
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                            "Same zone on both sides of wall");
                }
            }
            else
            {
                /* this can never happen (!) -- there are no other wall
                 * types */
                err = true;
            }
            return (err);
        }

        ///* jct_check -- checks up and down level junctions for problems; the
        // * keyboard input routine checks for path or room immediately
        // * adjacient */
        private bool jct_check(short row, short col)
        {
            int test;
            int nc = 0;
            bool try_j_dn, err;
            bool pla_j_dn;

            /* get the junction icon */
            test = prj.SketchArrays.Ducts[row, col];
            if (test == (int)SymbolNums.g_2_s || test == (int)SymbolNums.g_2_w || test == (int)SymbolNums.termup)
                try_j_dn = true;
            else
                try_j_dn = false;

            /* make sure that we can do a down join; either this level has one or
             * the level below has one. */
            if (prj.SketchArrays.CurrentLevel.LevelBelow != null)
            {
                test = prj.SketchArrays.SLDucts[row, col];
                if (test == (int)SymbolNums.g_2_e || test == (int)SymbolNums.g_2_w || test == (int)SymbolNums.termdn2)
                    pla_j_dn = true;
                else
                    pla_j_dn = false;
            }
            else
                pla_j_dn = false;

            err = false;
            /* if we want an up join and the below level doesn't have one or the level 
             * below has one but we don't want one, report an error */
            if (try_j_dn && !pla_j_dn)
            {
                err = true;
                if (prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_s || prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_w)
                {
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                        "A junction requires an upward junction from the level below.");
                }
                else
                {
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                        "A terminal requires an upward junction from the level below.");
                }
            }
            if (!try_j_dn && pla_j_dn)
            {
                err = true;
                if (prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_e || prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_w)
                {
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                        "A junction requires a downward junction from the level above.");
                }
                else
                {
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                        "A terminal requires a downward junction from the level above.");
                }
            }

            /* summed three-way junctions must contain at least 2 connections (per
             * original code); summed four-way junctions must contain 3 or four; 
             * summed single junction must have 1 or 2 */
            if (!err && prj.SketchArrays.Ducts[row, col] != 0)
            {
                if (prj.SketchArrays.Ducts[row, col - 1] != 0)
                    nc++;
                if (prj.SketchArrays.Ducts[row - 1, col] != 0)
                    nc++;
                if (prj.SketchArrays.Ducts[row, col + 1] != 0)
                    nc++;
                if (prj.SketchArrays.Ducts[row + 1, col] != 0)
                    nc++;

                if (prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_n && nc < 2)
                {
                    err = true;
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                        "A junction must connect to at least two horizontal ducts.");
                }
                if (prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_e || prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_s)
                {
                    if (nc < 1)
                    {
                        err = true;
                        AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                            "A junction must connect to at least one horizontal duct");
                    }
                }
                if (prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.termdn1 && nc < 1)
                {
                    err = true;
                    AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                            "A terminal must connect to one horizontal duct.");
                }
            }

            /* can't have up summed junction on the top level */
            if (!err && prj.SketchArrays.Ducts[row, col] != 0)
                if (prj.SketchArrays.CurrentLevel.LevelAbove == null)
                {
                    test = prj.SketchArrays.Ducts[row, col];
                    if (test == (int)SymbolNums.g_2_e || test == (int)SymbolNums.g_2_w || test == (int)SymbolNums.termdn2)
                    {
                        err = true;
                        if (prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_e || prj.SketchArrays.Ducts[row, col] == (int)SymbolNums.g_2_w)
                        {
                            AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A junction cannot connect upward from highest level");
                        }
                        else
                        {
                            AddBldgCheckError(prj.SketchArrays.CurrentLevel, row, col,
                                "A terminal cannot connect upward from highest level");
                        }
                    }
                }
            return (err);
        }

        /// <summary>
        /// Checks that each icon number is in range for its kind of element. Problems are reported
        /// one by one and nothing is changed.
        /// </summary>
        internal void icons_chk()
        {
            clsIcon icn;
            string ms2;
            ILevel ld = prj.levels.Bottom;
            while (ld != null)
            {
                for (int i = 0; i < ld.Icons.Count; i++)
                {
                    icn = ld.Icons[i];
                    ms2 = ": level " + prj.levels.GetLevelNumber(ld) + " icon (" + icn.icon.ToString() + " " + icn.col.ToString() + " " + icn.row.ToString() + " " + icn.number + ")";

                    switch ((SymbolNums) icn.icon )
                    {
                        case SymbolNums.ROOM:
                        case SymbolNums.HALLWAY:
                            // Zone icons accept -2..Count except 0; other codes below -2 are
                            // invalid.
                            if (icn.number < -2 || icn.number > prj.ZoneList.Count || icn.number==0)
                                clsProject.MessagePasser.RaiseError(2, "Invalid zone #" + ms2);
                            break;

                        case SymbolNums.WALL_NS:
                        case SymbolNums.WALL_EW:
                        case SymbolNums.WALL_CORNER:
                        case SymbolNums.FLOOR_M:
                        case SymbolNums.FLOOR_BOTH:
                        case SymbolNums.FLOOR_UP:
                        case SymbolNums.FLOOR_DOWN:
                        case SymbolNums.BATTIN:
                        case SymbolNums.DCEIL:
                        case SymbolNums.DCEIL_DN:
                        case SymbolNums.DCEIL_UP:
                            if (icn.number != 0)
                                clsProject.MessagePasser.RaiseError(2, "Invalid wall #" + ms2);
                            break;

                        case SymbolNums.ROOM_WIFILT:
                        case SymbolNums.ROOM_OFFILT:
                        case SymbolNums.ROOM_WIOFFILT:
                        case SymbolNums.HALL_WIFILT:
                        case SymbolNums.HALL_OFFILT:
                        case SymbolNums.HALL_WIOFFILT:
                        case SymbolNums.DOOR:
                        case SymbolNums.DOOR_FILT:
                        case SymbolNums.SUPPLY:
                        case SymbolNums.RETURN:
                            if ((icn.number < 0) || (icn.number > prj.PathList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid path #" + ms2);
                            break;

                        case SymbolNums.NOTE:
                            if ((icn.number < 0) || (icn.number > prj.NoteList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid note #" + ms2);
                            break;

                        case SymbolNums.AHS:
                            if ((icn.number < 0) || (icn.number > prj.AhsList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid AHS #" + ms2);
                            break;

                        case SymbolNums.PERSON:
                            if ((icn.number < 0) || (icn.number > prj.PexpList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid exposure #" + ms2);
                            break;

                        case SymbolNums.SOURCE_SINK:
                            if ((icn.number < 0) || (icn.number > prj.CssList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid source #" + ms2);
                            break;

                        case SymbolNums.dipp_ew:
                        case SymbolNums.dipp_ns:
                        case SymbolNums.dipp_we:
                        case SymbolNums.dipp_sn:
                        case SymbolNums.dipp_up:
                        case SymbolNums.dipp_dwn:
                        case SymbolNums.diamond:
                            if ((icn.number < 0) || (icn.number > prj.DuctList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid duct #" + ms2);
                            break;

                        case SymbolNums.duct_ew:
                        case SymbolNums.duct_ns:
                        case SymbolNums.duct_we:
                        case SymbolNums.duct_sn:
                            // Straight duct segments must reference a duct (at least 1), while the
                            // duct markers above also accept 0.
                            if ((icn.number < 1) || (icn.number > prj.DuctList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid duct #" + ms2);
                            break;

                        case SymbolNums.g_2_n:
                        case SymbolNums.g_2_e:
                        case SymbolNums.g_2_s:
                        case SymbolNums.g_2_w:
                        case SymbolNums.termdn1:
                        case SymbolNums.termdn2:
                        case SymbolNums.termup:
                            if ((icn.number < 0) || (icn.number > prj.JctList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid junction #" + ms2);
                            break;

                        case SymbolNums.AMBIENT:
                            if (icn.number != -1)
                                clsProject.MessagePasser.RaiseError(2, "Invalid AMBT #" + ms2);
                            break;

                        case SymbolNums.SENSE_TMPD:
                        case SymbolNums.SENSE_HUMD1:
                        case SymbolNums.SENSE_FLOW1:
                        case SymbolNums.SENSE_OBSD1:
                        case SymbolNums.CTRL_NODE:
                        case SymbolNums.CTRL_OUT:
                        case SymbolNums.SUPER_N:
                            if ((icn.number < 0) || (icn.number > prj.CtrlList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid control #" + ms2);
                            break;

                        case SymbolNums.SUB1_I:
                        case SymbolNums.SUB2_I:
                        case SymbolNums.SUB3_I:
                        case SymbolNums.SUB4_I:
                        case SymbolNums.SUB5_I:
                        case SymbolNums.SUB6_I:
                        case SymbolNums.SUB7_I:
                        case SymbolNums.SUB8_I:
                        case SymbolNums.SUB9_I:
                        case SymbolNums.SENSE_TEMP:
                        case SymbolNums.SENSE_HUMD:
                        case SymbolNums.SENSE_FLOW:
                        case SymbolNums.SENSE_OBSD:
                            if ((icn.number < 0) || (icn.number > prj.CtrlList.Count))
                                clsProject.MessagePasser.RaiseError(2, "Invalid link #" + ms2);
                            break;

                        default:
                            clsProject.MessagePasser.RaiseError(2, "Invalid icon" + ms2);
                            break;
                    }   // End switch.
                }
                // Get next level.
                ld = ld.LevelAbove;
            }
        }
    }
}
