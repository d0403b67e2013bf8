/*
 * Main reads its command-line arguments and starts one of several modes. It first makes sure a
 * per-user log file location exists and logs the arguments it received. It then either opens the
 * pricing dialog, runs a one-shot batch operation on frmCDGDBAnalisiCubi and exits, or shows an
 * analysis form. "/SCRP" switches to the cube form, where the second argument chooses silent
 * regeneration. The static helpers are CreaCopiaBackup, which copies the Cubi folder's files into
 * Cubi_bkp, and ConfrontaCubi, which restores .cub files from Cubi_bkp when the working copy is
 * missing or older.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;
using TorreTo.Business;
using WKSN_Library;
using WKSN_Library.WKSN_Equipment.Services;
using WKSystem.WKServicesLibrary;

namespace TorreTo
{
    static class Program
    {
        /// <summary>
        /// The main entry point for the application.
        /// </summary>
        [STAThread]
        static void Main(string[] args)
        {
            // Stays 0 unless the first argument is "/silent" followed by exactly one more
            // argument; it is then handed to frmCDGDBAnalisi.
            int iAnno = 0;
            // Becomes false only for "/SCRP", which routes execution to the cube-form branch
            // instead of frmCDGDBAnalisi.
            bool isWK = true;
            string localLogFile = "";

            string pathMain = WKSN_Reg.sn_PathMain;

            // Creates CDG and CDG\Logs under the main path when Logs is missing, so every later
            // WriteLog call to localLogFile has an existing folder.
            if (!Directory.Exists(pathMain + @"\CDG\Logs"))
            {
                if (!System.IO.Directory.Exists(pathMain + @"\CDG"))
                {
                    System.IO.Directory.CreateDirectory(pathMain + @"\CDG");
                    System.IO.Directory.CreateDirectory(Path.Combine(Path.Combine(pathMain, "CDG"), "Logs"));

                }
                else
                {
                    System.IO.Directory.CreateDirectory(Path.Combine(Path.Combine(pathMain, "CDG"), "Logs"));
                }
            }

            localLogFile = Path.Combine(Path.Combine(pathMain, "CDG"), "Logs") + @"\" + System.Environment.UserName + @"_CDG.log";

            if (args.Length > 0)
            {
                // Only the first two arguments are logged; any further ones are ignored here and
                // in all branches below.
                if (args.Length > 1)
                    WKLogService.WriteLog(
                       localLogFile,
                       "Program",
                       " INIZIO elaborazione parametro: " + args[0] + ' ' + args[1]);
                else
                    WKLogService.WriteLog(
                       localLogFile,
                       "Program",
                       " INIZIO elaborazione parametro: " + args[0]);
            }

            #region *** PRICING ***
            // Only this switch is matched case-insensitively through ToLower; "/cub", "/xml_mod",
            // "/olap", "/prezzi" and "/SCRP" must match exactly.
            if (args != null && args.Length > 0 && args[0].ToLower() == "/pricing")
            {
                WKLogService.WriteLog(
                  localLogFile,
                  "Program",
                  " INIZIO elaborazione /pricing ");

                // These two calls come before the first form is created, because
                // SetCompatibleTextRenderingDefault throws once a window exists; each branch
                // repeats them for that reason.
                Application.EnableVisualStyles();
                Application.SetCompatibleTextRenderingDefault(false);

                frmDettaglioPricing pricing = new frmDettaglioPricing();
                pricing.Initialize();
                // ShowDialog blocks until the user closes the dialog, after which the process ends
                // via return.
                pricing.ShowDialog();

                return;
            }
            #endregion

            if (args != null && args.Length > 0)
            {
                if (args[0] == "/SCRP")
                {
                    // Does not return: execution falls through to the else branch of isWK, where
                    // args[1] is read as the mode.
                    isWK = false;
                }
                else if (args[0] == "/cub")
                {
                    Application.EnableVisualStyles();
                    Application.SetCompatibleTextRenderingDefault(false);

                    // The form is never shown; it is used only to run CreaCubi, then disposed so
                    // the process can exit.
                    frmCDGDBAnalisiCubi cube = new frmCDGDBAnalisiCubi();
                    cube.InitializeContent();
                    cube.CreaCubi();

                    cube.Dispose();   // liberiamo la form al termine parseggio
                    cube = null;

                    return;
                }
                else if (args[0] == "/xml_mod")
                {
                    Application.EnableVisualStyles();
                    Application.SetCompatibleTextRenderingDefault(false);

                    frmCDGDBAnalisiCubi xml_mod = new frmCDGDBAnalisiCubi();
                    string path = "";
                    // The second argument is optional; without it RimodellaXMLCubi receives an
                    // empty string.
                    if (args.Length > 1)
                    {
                        path = args[1].ToString();
                    }
                    xml_mod.InitializeContent();
                    xml_mod.RimodellaXMLCubi(path);

                    xml_mod.Dispose();   // liberiamo la form al termine parseggio
                    xml_mod = null;

                    return;
                }
                else if (args[0] == "/olap")
                {
                    Application.EnableVisualStyles();
                    Application.SetCompatibleTextRenderingDefault(false);

                    frmCDGDBAnalisiCubi frmlocal = new frmCDGDBAnalisiCubi();
                    frmlocal.InitializeContent();
                    frmlocal.RiempiCdgOlap();

                    frmlocal.Dispose();   // liberiamo la form al termine parseggio
                    frmlocal = null;

                    return;
                }
                else if (args[0] == "/prezzi")
                {
                    Application.EnableVisualStyles();
                    Application.SetCompatibleTextRenderingDefault(false);

                    frmCDGDBAnalisiCubi content = new frmCDGDBAnalisiCubi();
                    content.InitializeContent();
                    content.RicalcolaCostoAtto();

                    content.Dispose();   // liberiamo la form al termine parseggio
                    content = null;

                    return;
                }

            }

            if (isWK)
            {
                bool silent = false;
                bool cubes = false;
                bool riepiloghi = false;

                if (args.Length > 0)
                {
                    // Only args[0] is inspected; an unrecognised first argument leaves all three
                    // flags false and opens the full interactive form.
                    silent = args[0].ToLower() == "/silent";
                    cubes = args[0].ToLower() == "/cubes";
                    riepiloghi = args[0].ToLower() == "/riepiloghi";
                    // For example "/silent 2023" sets iAnno to 2023. Convert.ToInt16 throws on
                    // non-numeric text or values above 32767. In this branch silent does not
                    // suppress the dialog.
                    if (silent & (args.Length == 2))
                    {
                        iAnno = Convert.ToInt16(args[1].ToString());
                    }
                }


                Application.EnableVisualStyles();
                Application.SetCompatibleTextRenderingDefault(false);

                frmCDGDBAnalisi frm = new frmCDGDBAnalisi();
                frm.SoloCubi = cubes;
                frm.SoloRiepiloghi = riepiloghi;
                // Passes the riepiloghi flag so the form can adjust its labels for the
                // summaries-only mode.
                frm.nascondiLabel(riepiloghi);
                frm.iAnno = iAnno;

                // The dialog is owned by the host explorer window, so it stays modal over it.
                frm.ShowDialog(WKGlobalInfo.ExplorerForm);
            }
            else
            {
                bool silent = false;
                bool cubes = false;
                bool riepiloghi = false;

                // args[0] is "/SCRP" here, so the mode comes from the second argument, e.g. "/SCRP
                // /silent" regenerates without any dialog.
                if (args.Length > 1)
                {
                    silent = args[1].ToLower() == "/silent";
                    cubes = args[1].ToLower() == "/cubes";
                    riepiloghi = args[1].ToLower() == "/riepiloghi";
                }


                Application.EnableVisualStyles();
                Application.SetCompatibleTextRenderingDefault(false);

                frmCDGDBAnalisiCubi frmCubi = new frmCDGDBAnalisiCubi();
                // InitializeContent runs before the flags are set and before RigeneraSilent or
                // ShowDialog, the same order the batch switches use.
                frmCubi.InitializeContent();

                frmCubi.SoloCubi = cubes;
                frmCubi.SoloRiepiloghi = riepiloghi;

                if (silent)
                {
                    // Start and end entries bracket RigeneraSilent, so a missing end entry in the
                    // log shows the silent run did not finish.
                    WKLogService.WriteLog(
                       localLogFile,
                       "Program",
                       " INIZIO modalità silenzioso");

                    frmCubi.RigeneraSilent();

                    WKLogService.WriteLog(
                       localLogFile,
                       "Program",
                       " FINE modalità silenzioso");
                }
                else
                {
                    frmCubi.ShowDialog(WKGlobalInfo.ExplorerForm);
                }
            }

        }

        /// <summary>
        /// Copies only the top-level files of CDG\Cubi into CDG\Cubi_bkp, overwriting same-named
        /// files; subfolders and their contents are not copied.
        /// </summary>
        public static void CreaCopiaBackup() {

            DirectoryInfo di = new DirectoryInfo(System.IO.Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi");
            DirectoryInfo[] diArr = di.GetDirectories();

            // Cubi_bkp is created on demand so the CopyTo calls below have a target folder.
            if (!System.IO.Directory.Exists(System.IO.Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi_bkp"))
            {
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi_bkp");
            }

            FileInfo[] files = di.GetFiles();

            foreach (FileInfo file in files) {
                string temppath = System.IO.Path.Combine(System.IO.Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi_bkp", file.Name);
                file.CopyTo(temppath, true);
            }
        }

        /// <summary>
        /// Uses Cubi_bkp as the reference set: for each backed-up .cub file it searches CDG\Cubi
        /// for a file with the same name, compared case-insensitively. It copies the backup over
        /// the working file when that file is missing or has an older LastWriteTime. Files that
        /// exist only in Cubi are left untouched.
        /// </summary>
        public static void ConfrontaCubi() {

            string[] cubi = System.IO.Directory.GetFiles(System.IO.Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi", "*.cub");
            string[] cubiBackup = System.IO.Directory.GetFiles(System.IO.Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi_bkp", "*.cub");

            foreach (string cuboBackup in cubiBackup) {
                FileInfo infoBackup = new FileInfo(cuboBackup);

                bool copia = false;
                bool trovatocubo = false;
                foreach (string cubo in cubi) {
                    FileInfo infoCubo = new FileInfo(cubo);
                    if (infoBackup.Name.ToLower() == infoCubo.Name.ToLower()) {
                        trovatocubo = true;
                        // E.g. backup written 10:05 and working file 10:00 means the working file
                        // is replaced; equal timestamps keep the working file.
                        if (infoBackup.LastWriteTime > infoCubo.LastWriteTime) {
                            copia = true;
                            WKLogService.WriteLog(
                               "frmCDGDBAnalisiCubi->CREA CUBI",
                               "Confronta nuovi Cubi OLAP con copia bkp --> La data del file " + infoBackup.Name + " (" + infoCubo.LastWriteTime.ToString() + ") è antecedente a quella del file di backup (" + infoBackup.LastWriteTime.ToString() + "). Sostituito dalla copia in Cubi_bkp");
                        }
                    }
                }

                // A single copy covers both cases. Overwrite is true, so an outdated working file
                // is replaced rather than causing an exception.
                if (!trovatocubo || copia) {
                    File.Copy(cuboBackup, System.IO.Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi\" + infoBackup.Name, true);
                }

                // Only the missing case is logged here; the outdated case was already logged
                // inside the inner loop.
                if (!trovatocubo) {
                    WKLogService.WriteLog(
                               "frmCDGDBAnalisiCubi->CREA CUBI",
                               "Confronta nuovi Cubi OLAP con copia bkp --> Il file " + infoBackup.Name + " è mancante. Recuperato dalla copia in Cubi_bkp");
                }
            }
        }
    }
}
