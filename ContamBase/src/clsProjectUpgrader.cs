/*
 * Converts a project file from the 2.3 text layout to the 2.4 layout, reading tokens through
 * clsBribemexReader and writing lines to a temporary file that is copied to the destination only
 * when every section converts. C23toC24 opens both streams into the shared read and write fields,
 * checks the header, then calls the section converters in a fixed order: run data, levels, four
 * same_data sections, filter elements, filters, six same_data sections, zones, two same_data
 * sections, junctions, one same_data section, ducts and four more same_data sections. The section
 * methods only work while C23toC24 holds those streams open, and each must leave the reader just
 * past its -999 terminator for the next one. Every method here returns true for failure and false
 * for success.
 */
#pragma warning disable 0162
#region Using Directives
using System;
using System.Linq;
using ContamBase.nsExtensionMethods;
#endregion

namespace ContamBase
{
  partial class clsProjectUpgrader
  {
    #region C23-to-C24
    partial class C23to24
    {
      /// <summary>
      /// The 2.3 file being read; C23toC24 opens it.
      /// </summary>
      clsBribemexReader read;
      /// <summary>
      /// The 2.4 file being written; C23toC24 opens it on the temp file.
      /// </summary>
      System.IO.StreamWriter write;
      /// <summary>
      /// The revision letter after the version word, e.g. 'a' for "2.3a", or ' ' when there is
      /// none.
      /// </summary>
      char revision;

      /// <summary>
      /// Returns true when the file was not converted (wrong first word, or a section failed) and
      /// false after the converted file has been copied to FileToCreate. The section converters
      /// called below depend on the read and write fields assigned here, so they may only be called
      /// inside these using blocks.
      /// </summary>
      public bool C23toC24(string FileToRead, string TempFile, string FileToCreate)
      {
        string sin;
        // Set when a section reports failure; it is checked only after both streams are closed, so
        // a failed run never copies the temporary file over FileToCreate.
        bool jump_out = false;

        // Assigning the field in the using statement disposes the writer at the end of the block,
        // which flushes the trailer line written before the close.
        using (write = FileIO.GetOutputStream(TempFile, false))
        {
          using (System.IO.StreamReader f = FileIO.GetInputStream(FileToRead))
          {
            read = new clsBribemexReader(f, true);

            // The first word must match the expected file tag exactly; otherwise a warning is
            // raised and nothing is written.
            sin = read.ReadString(clsBribemexReader.ReadTypes.nextword);
            if (sin != "ContamW")
            {
              clsProject.MessagePasser.RaiseAndLogError(cError.eErrorType.WARNING, "Not a ContamW file");
              // Returning inside the using blocks still disposes both streams, and FileToCreate is
              // left untouched.
              return true;
            }
            // The version word can carry a trailing revision letter: "2.3a" gives revision 'a' and
            // sin "2.3", while a plain "2.3" gives revision ' '.
            sin = read.ReadString(clsBribemexReader.ReadTypes.nextword);
            if (sin.Length > (3))
            {
              revision = Convert.ToChar(sin.Substring(3, 1));
            }
            else
            {
              revision = ' ';
            }
            sin = sin.Substring(0, 3);
            // The value after the version word is read only to advance the reader; the 2.4 header
            // below is written with its own fixed values.
            read.ReadShort(clsBribemexReader.ReadTypes.nextword);

            write.WriteLine("ContamW 2.4 0");
            // The title line is copied unchanged right after the new header line.
            sin = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
            write.WriteLine(sin); // title

            // A do-while(false) runs the body once, so each break skips all later sections and
            // goes straight to writing the trailer line.
            do
            {
              // The section converters must run in exactly this order because each one reads from
              // where the previous one stopped; a true result means its closing -999 was not
              // found.
              if (run_data24())
              {
                jump_out = true;
                break;
              }
              // Sections with no 2.3 to 2.4 conversion are handed to same_data, which reads from
              // the shared reader and writes to the shared writer.
              clsProjectUpgrader.same_data(read, write);

              if (level_data24())
              {
                jump_out = true;
                break;
              }
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              if (flte_data24())
              {
                jump_out = true;
                break;
              }
              if (filter_data24())
              {
                jump_out = true;
                break;
              }
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);

              if (zone_data24())
              {
                jump_out = true;
                break;
              }
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              if (jct_data24())
              {
                jump_out = true;
                break;
              }
              clsProjectUpgrader.same_data(read, write);
              if (duct_data24())
              {
                jump_out = true;
                break;
              }
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              clsProjectUpgrader.same_data(read, write);
              // Whatever is left on the current input line after the last section is read and not
              // written out.
              sin = read.ReadString(clsBribemexReader.ReadTypes.restofthisline);
            } while (false);
          }
          // The trailer is written even after a failed section, but in that case the temporary
          // file is not copied.
          write.WriteLine("* end project file.");
        }
        if (jump_out == true)
        {
          clsProject.MessagePasser.RaiseAndLogError(cError.eErrorType.WARNING, "Could not read project file");
          return true;
        }
        // The output is built in TempFile first, so FileToCreate is replaced only after the whole
        // conversion succeeded.
        FileIO.FileCopy(TempFile, FileToCreate);
        return false;
      }

      /// <summary>
      /// Converts the run-control section. Each record is read in its 2.3 order and written with a
      /// "!" header line for the 2.4 layout; most records keep their values in the same order. The
      /// method returns true, with a warning, when the section does not end in -999.
      /// </summary>
      bool run_data24()
      {
        int iii;
        string ssin;

        // The first record's eleven values continue with nextword; later records start with
        // firstwordnextline, so each 2.3 record begins on a new line.
        int idumb = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        int ipract = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        int itrace = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        int iaflag = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        float FtolU = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        int ittyp = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        float TtolU = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        float NtolU = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        int icalc = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        float WHtolU = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        float AoU = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);

        // Every header line is written just before its data line, so the output alternates between
        // comment and values.
        write.WriteLine("! rows cols ud uf    T   uT     N     wH  u  Ao    a");
        write.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8} {9} {10}",
          idumb, ipract, itrace, iaflag, FtolU.ToIG6String(), ittyp, TtolU.ToIG6String(), NtolU.ToIG6String(),
          icalc, WHtolU.ToIG6String(), AoU.ToIG6String());

        //write simulation parameter data
        float Ta1U = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
        // The steady-simulation record and the wind-pressure-test record after it have the same
        // ten fields, so the second read reuses these variables.
        float Pb1U = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        float Ws1U = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        float Wd1U = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        float rh1U = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        int dates = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        int daed = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        int tmst = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        int tmed = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        int Tvartype = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("! Ta       Pb      Ws    Wd    rh  day u..");
        write.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8} {9} ! steady simulation",
          Ta1U.ToIG6String(), Pb1U.ToIG6String(), Ws1U.ToIG6String(), Wd1U.ToIG6String(), rh1U.ToIG6String(),
          dates, daed, tmst, tmed, Tvartype);
        Ta1U = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
        Pb1U = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        Ws1U = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        Wd1U = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        rh1U = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        dates = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        daed = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        tmst = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        tmed = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        Tvartype = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8} {9} ! wind pressure test",
          Ta1U.ToIG6String(), Pb1U.ToIG6String(), Ws1U.ToIG6String(), Wd1U.ToIG6String(), rh1U.ToIG6String(),
          dates, daed, tmst, tmed, Tvartype);

        //Dummy
        for (iii = 0; iii < 6; iii++)
        {
          // Each of the six lines is copied verbatim.
          ssin = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
          write.WriteLine(ssin);
        }

        //wind speed profile
        ssin = read.ReadString(clsBribemexReader.ReadTypes.allofnextline);
        write.WriteLine(ssin);

        //Zref cref
        float Zref, Wind_dir, WdU, WsD;
        // The five values on this line are written back in the order read, under the 2.4 header
        // line.
        Zref = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
        Wind_dir = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        WdU = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        WsD = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        int I17 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        // Cind, uChdead and umf are read as strings, so their text goes to the output exactly as
        // it was in the input.
        float Ps_truncate = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
        float Tmf = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        string Cind = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        string uChdead = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        string umf = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        int bldght = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        int flagpfs = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("!  Xref    Yref    Zref   angle u");
        write.WriteLine(" {0} {1} {2} {3} {4}",
          Zref.ToIG6String(), Wind_dir.ToIG6String(), WdU.ToIG6String(), WsD.ToIG6String(),
          I17);
        write.WriteLine("! epsP epsS  tShift  dStart dEnd wp mf");
        write.WriteLine("  {0} {1} {2} {3} {4} {5} {6}",
          Ps_truncate.ToIG6String(), Tmf.ToIG6String(), Cind, uChdead, umf, bldght, flagpfs);

        float latd, longtd, tzone, altd, tdummy;
        int istdummy1, istdummy2;
        latd = read.ReadSingle(clsBribemexReader.ReadTypes.firstwordnextline);
        longtd = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        tzone = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        altd = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        tdummy = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        istdummy1 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        istdummy2 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("! latd  longtd   tznr  altd  Tgrnd u..");
        write.WriteLine("{0} {1} {2} {3} {4} {5} {6}",
          latd.ToIG6String(), longtd.ToIG6String(), tzone.ToIG6String(), altd.ToIG6String(), tdummy.ToIG6String(),
          istdummy1, istdummy2);
        // The 2.4 record has two more fields than the 2.3 one: after the seven values read here,
        // 50 (formatted through ToIG6String) and 0 are appended under the Pbldg and uPb header
        // columns.
        int iaflag2, iafcalc, iafmaxi;
        float urelacl, ucabsacl, urelaf;
        int iudummy1;
        iaflag2 = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        iafcalc = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        iafmaxi = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        urelacl = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        ucabsacl = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        urelaf = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        iudummy1 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("!sim_af afcalc afmaxi afrcnvg afacnvg afrelax uac Pbldg uPb");
        write.WriteLine("{0} {1} {2} {3} {4} {5} {6} {7} {8}",
          iaflag2, iafcalc, iafmaxi, urelacl.ToIG6String(), ucabsacl.ToIG6String(), urelaf.ToIG6String(), iudummy1,
          50f.ToIG6String(), 0);
        int iaflag3, iafslae, iafrs, iafmaxi2;
        float afrcnvg;
        int ibldg;
        iaflag3 = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        iafslae = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        iafrs = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        afrcnvg = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        iafmaxi2 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        ibldg = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("!   slae rs aflmaxi aflcnvg aflinit Tadj");
        write.WriteLine("{0} {1} {2} {3} {4} {5}", iaflag3, iafslae, iafrs, afrcnvg.ToIG6String(), iafmaxi2, ibldg);
        // iaflag3 and iafslae are reused for the next record; unrcnvg is read before uncnvg and
        // written in that same order.
        float uncnvg, unrcnvg, unrelx;
        int iuncc;
        iaflag3 = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        iafslae = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        unrcnvg = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        uncnvg = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        unrelx = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        iuncc = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("!sim_mf slae rs maxi   relcnvg   abscnvg relax gamma ucc");
        write.WriteLine("{0}         {1} {2} {3} {4}       {5} ! (cyclic)", 
          iaflag3, iafslae, unrcnvg.ToIG6String(), uncnvg.ToIG6String(), unrelx.ToIG6String(),
          iuncc);

        float anlrcnvg, anlacnvg, anlrelax, anlinit;
        int ayfl;
        int idummy_5, idummy_6, aflmaxi;

        // The non-trace and trace records share one layout of eight values; aflmaxi is reused
        // between them.
        idummy_5 = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        idummy_6 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        aflmaxi = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        anlrcnvg = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        anlacnvg = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        anlrelax = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        anlinit = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        ayfl = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("      {0} {1} {2} {3} {4} {5} {6} {7} ! (non-trace)",
          idummy_5, idummy_6, aflmaxi, anlrcnvg.ToIG6String(), anlacnvg.ToIG6String(), anlrelax.ToIG6String(), anlinit.ToIG6String(),
          ayfl);

        float atrcnvg, atacnvg, atrelax, atinit;
        int atyfl;
        int jdummy_1, jdummy_2;

        jdummy_1 = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        jdummy_2 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        aflmaxi = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        atrcnvg = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        atacnvg = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        atrelax = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        atinit = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        atyfl = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("      {0} {1} {2} {3} {4} {5} {6} {7} ! (trace)",
          jdummy_1, jdummy_2, aflmaxi, atrcnvg.ToIG6String(), atacnvg.ToIG6String(), atrelax.ToIG6String(), atinit.ToIG6String(),
          atyfl);

        int isflag_sim, isima1dj, isima1dk;
        float scell_dx;
        int iudummy_1, iudummy_2;

        isflag_sim = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        isima1dj = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        isima1dk = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        scell_dx = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        iudummy_1 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        iudummy_2 = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("!sim_sts sim_1dz sim_1dd celldx sim_vjt udx");
        write.WriteLine("{0} {1} {2} {3} {4} {5}",
          isflag_sim, isima1dj, isima1dk, scell_dx.ToIG6String(), iudummy_1, iudummy_2);

        int jsflag_ts;
        float jstsdens;
        int jstsmaxi;

        jsflag_ts = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        jstsdens = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
        jstsmaxi = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        // tsmaxi is raised to at least 2: a stored 0 or 1 is written as 2, and 5 stays 5.
        if (jstsmaxi < 2)
        {
          jstsmaxi = 2;
        }
        write.WriteLine("!tsdens relax tsmaxi");
        write.WriteLine("{0} {1} {2}", jsflag_ts, jstsdens.ToIG6String(), jstsmaxi);

        string date_st, time_st;
        string date_0, time_0;
        string date_1, time_1;
        string t_step, t_list, t_scrn;
        // The dates, times and time steps are read as strings, so their format is copied unchanged
        // onto one output line built from several Write calls.
        date_st = read.ReadString(clsBribemexReader.ReadTypes.firstwordnextline);
        time_st = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        date_0 = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        time_0 = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        date_1 = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        time_1 = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        t_step = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        t_list = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        t_scrn = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("!date_st time_st  date_0 time_0   date_1 time_1    t_step   t_list   t_scrn");
        write.Write("{0} {1}", date_st, time_st);
        write.Write(" {0} {1}", date_0, time_0);
        write.Write(" {0} {1}", date_1, time_1);
        write.Write("  {0}", t_step);
        write.Write(" {0}", t_list);
        write.WriteLine(" {0}", t_scrn);

        int synres;
        string resdate, restime;
        synres = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        resdate = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        restime = read.ReadString(clsBribemexReader.ReadTypes.nextword);
        write.WriteLine("!restart  date  time");
        write.WriteLine("{0}  {1} {2}", synres, resdate, restime);

        int ilist, idotdlg;
        // The list line holds ilist, idotdlg and 32 more shorts. The array has room for 50, but
        // only indices 0 to 31 are filled and written.
        int[] iusave = new int[50];
        ilist = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        idotdlg = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        for (iii = 0; iii < 32; iii++)
        {
          iusave[iii] = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
        }
        write.WriteLine("!list doDlg pfsave zfsave zcsave");
        // The 32 saved flags are split over three output lines: indices 0 to 2 go with ilist and
        // idotdlg, 3 to 10 (eight values) on the next line, and 11 to 31 (21 values) on the last.
        write.WriteLine("{0} {1} {2} {3} {4}",
          ilist, idotdlg, iusave[0], iusave[1], iusave[2]);
        write.WriteLine("!vol ach -bw cbw exp -bw age -bw");
        for (iii = 3; iii < 11; iii++)
        {
          write.Write("{0} ", iusave[iii]);
        }
        write.WriteLine();
        write.WriteLine("!...");
        for (iii = 11; iii < 32; iii++)
        {
          write.Write(" {0}", iusave[iii]);
        }
        write.WriteLine();

        // This record is not read from the input; it is written with three zeros.
        int jjut_sf, jjut_sd, jjut_sc;
        jjut_sf = 0;
        jjut_sd = 0;
        jjut_sc = 0;
        write.WriteLine("!valZ valD valC");
        write.WriteLine("{0} {1} {2}", jjut_sf, jjut_sd, jjut_sc);

        // The section must end with -999 on a new line. Any other value raises a warning and
        // returns true, which makes C23toC24 stop before the next section.
        idumb = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        if (idumb != -999)
        {
          clsProject.MessagePasser.RaiseAndLogError(cError.eErrorType.WARNING, "PRJ read error; see LOG file");
          return true;
        }
        // The terminator is copied so the 2.4 section ends the same way.
        write.WriteLine(-999);
        return false;
      }

      /// <summary>
      /// Converts the level section: a count, then for each level a header line followed by that
      /// level's icon lines, and a closing -999. The only change made to the values is the trace
      /// flag of type-7 icons.
      /// </summary>
      bool level_data24()
      {
        int i, j, traceflag;

        // The level count is read with nextword, so it is taken from where the preceding same_data
        // section left the reader.
        int numlev = read.ReadInteger(clsBribemexReader.ReadTypes.nextword); //Read the number of levels

        write.WriteLine("{0} ! levels plus icon data:", numlev);
        write.WriteLine("! #  refHt   delHt  ni  u  name");

        //loop through the levels
        for (i = 1; i <= numlev; i++)
        {
          int levnum = read.ReadInteger(clsBribemexReader.ReadTypes.firstwordnextline); //Read a level number
          // A level number that does not match its 1-based position raises a warning, but reading
          // goes on and the stored number is written out as it is.
          if (levnum != i)
          {
            clsProject.MessagePasser.RaiseAndLogError(cError.eErrorType.WARNING, "Level number mis-match: " + i.ToString());
          }

          //Read refht, delht, n
          float refht = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
          float dlthgt = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
          int nlins = read.ReadInteger(clsBribemexReader.ReadTypes.nextword);
          short panasim = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
          short ito3d = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
          string levname = read.ReadString(clsBribemexReader.ReadTypes.nextword); //Read a string

          //write the number and the string
          write.WriteLine("{0} {1} {2} {3} {4} {5} {6}",
            levnum, refht.ToIG6String(), dlthgt.ToIG6String(), nlins, panasim, ito3d, levname);

          //now get the elements on the level
          write.WriteLine("!icn col row  #");       //Read elements from the level
          // The loop counts down from nlins, so exactly nlins icon lines are read; a zero or
          // negative count reads none.
          for (j = nlins; j > 0; j--)
          {
            int ityp, icol, irow;

            // Row is read before column, and both are written back in that same order.
            ityp = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
            irow = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
            icol = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
            traceflag = read.ReadInteger(clsBribemexReader.ReadTypes.nextword);
            // For icon type 7 the stored flag is replaced with -1; every other type keeps the
            // value it had in the file.
            if (ityp == 7)
            {
              traceflag = -1;
            }
            write.WriteLine(" {0} {1} {2} {3}", ityp, irow, icol, traceflag);
          }
        }

        //now get the terminating -999
        int idumb = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        // A missing -999 returns true, so C23toC24 abandons the conversion.
        if (idumb != -999)
        {
          clsProject.MessagePasser.RaiseAndLogError(cError.eErrorType.WARNING, "PRJ read error; see LOG file");
          return true;
        }

        //if OK then write the terminating string
        write.WriteLine(-999);
        return false;
      }

      /// <summary>
      /// Filter element section. Returns false, like the other section converters when they
      /// succeed.
      /// </summary>
      bool flte_data24()
      {
        // Nothing in this project shows how the filter element section differs between 2.3 and
        // 2.4, so it is copied unchanged through its -999 line.
        clsProjectUpgrader.same_data(read, write);
        return false;
      }

      /// <summary>
      /// Converts the filter section: a count, then for each filter its number line, an efficiency
      /// line and ncount substance lines, and a closing -999. The output splits each filter's
      /// leading values over two lines and appends a constant.
      /// </summary>
      bool filter_data24()
      {
        int i, j;
        string substance;

        // The filter count is read with nextword, after the previous section's terminator.
        int numfil = read.ReadShort(clsBribemexReader.ReadTypes.nextword); //Read the number of filters

        write.WriteLine("{0} ! filters:", numfil);

        //loop through the filters
        for (i = 1; i <= numfil; i++)
        {
          // As with levels, a number that does not match its position only raises a warning.
          int levnum = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline); //Read a filter number
          if (levnum != i)
          {
            clsProject.MessagePasser.RaiseAndLogError(cError.eErrorType.WARNING, "Filter number mis-match: " + i.ToString());
          }

          int idumb = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
          // A constant 1 is appended as a third value on the 2.4 filter number line.
          write.WriteLine("{0} {1} {2}", levnum, idumb, 1);

          float efiltm = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
          // efiltm and ncount come from the same input line as the filter number but are written
          // on their own indented line.
          int ncount = read.ReadShort(clsBribemexReader.ReadTypes.nextword);
          write.WriteLine("   {0} {1}", efiltm.ToIG6String(), ncount);

          float frcefac;
          // For example, a filter with ncount 2 produces its number line, its "efiltm 2" line and
          // two "substance factor" lines; a count of 0 or less writes no substance lines.
          if (ncount > 0)
          {
            for (j = 0; j < ncount; j++)
            {
              substance = read.ReadString(clsBribemexReader.ReadTypes.firstwordnextline);
              frcefac = read.ReadSingle(clsBribemexReader.ReadTypes.nextword);
              write.WriteLine("   {0} {1}", substance, frcefac.ToIG6String());
            }
          }
        }

        //now get the terminating -999
        int temp = read.ReadShort(clsBribemexReader.ReadTypes.firstwordnextline);
        // As in the other sections, a last value other than -999 returns true and ends the
        // conversion.
        if (temp != -999)
        {
          clsProject.MessagePasser.RaiseAndLogError(cError.eErrorType.WARNING, "PRJ read error; see LOG file");
          return true;
        }

        //if OK then write the terminating string
        write.WriteLine(-999);
        return false;
      }

      /// <summary>
      /// Zone section. Returns false, like the other section converters when they succeed.
      /// </summary>
      bool zone_data24()
      {
        // zone_readahead shows the 2.4 zone record, but nothing in this project shows the 2.3
        // one or how it differs, so the section is copied unchanged through its -999 line.
        clsProjectUpgrader.same_data(read, write);
        return false;
      }

      /// <summary>
      /// Junction section. Returns false, like the other section converters when they succeed.
      /// </summary>
      bool jct_data24()
      {
        // Nothing in this project shows how the junction section differs between 2.3 and 2.4, so
        // it is copied unchanged through its -999 line.
        clsProjectUpgrader.same_data(read, write);
        return false;
      }

      /// <summary>
      /// Duct section. Returns false, like the other section converters when they succeed.
      /// </summary>
      bool duct_data24()
      {
        // Nothing in this project shows how the duct section differs between 2.3 and 2.4, so
        // it is copied unchanged through its -999 line.
        clsProjectUpgrader.same_data(read, write);
        return false;
      }
    }
    #endregion
  }
}
