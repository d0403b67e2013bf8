/*
 * Chooses the startup path from the first command-line argument: "I" creates the main form and
 * calls its Start, "R" creates the index form, calls Start and disposes it, and any other argument
 * runs the main form under Application.Run. With no argument, the main form is shown modally, and
 * only if its Inizia flag is set afterwards is the index form started.
 */
using System;
using System.Windows.Forms;
using LuceneUI.frmMain;

namespace LuceneUI
{
	static class Program
	{
		/// <summary>
		/// The main entry point for the application.
		/// </summary>
		[STAThread]
		static void Main(string[] args)
		{
            Application.EnableVisualStyles();
            // Visual styles and text rendering must be configured before any form is created, so
            // these calls come ahead of every branch.
            Application.SetCompatibleTextRenderingDefault(false);
            if (args != null && args.Length > 0)
            {
                if(args[0] == "I")
                {
                    frmMain.frmMain frm = new frmMain.frmMain();
                    frm.Start();
                }
                else if (args[0] == "R")
                {
                    frmIndex frm = new frmIndex();
                    frm.Start();
                    frm.Dispose();
                    frm = null;
                }
                else
                {
                    Application.Run(new frmMain.frmMain());
                }
            }
            else
            {
                frmMain.frmMain frm = new frmMain.frmMain();
                frm.ShowDialog();
                // Inizia is read after ShowDialog returns, so it reflects whatever state the
                // closed dialog left.
                if (frm.Inizia)
                {
                    frm.Dispose();
                    frmIndex frm2 = new frmIndex();
                    frm2.Start();
                    frm2.Dispose();
                    frm2 = null;
                }
                else
                {
                    frm.Dispose();
                }
                frm = null;
            }
		}
	}
}
