/*
 * Prints a declaration file as PDF, using its page count to choose between generating it directly
 * and handing it to a progress window.
 */
using System;
using System.Collections.Generic;

namespace GartaLix
{
	public class WKSNStampaReport
	{
		static List<string> FilesDaStampare= new List<string>();

		public static void StampaReportSegmentato(string sFileName, int Segmento, string PathSalvataggioPdf, int pLinguaModello)
		{
			GartaLix.WKSNDichiarazione clsStampa = new GartaLix.WKSNDichiarazione();
			int iNumPagineDich = clsStampa.NumPagine(sFileName);
			// Segmento must be nonzero, or this integer division throws DivideByZeroException.
			int numeroCicli=iNumPagineDich / Segmento;
			int pagineEccesso=iNumPagineDich % Segmento;
			clsStampa = null;
			GC.Collect();
			// Documents over 51 pages, such as 52, go to frmWait with the language; it is shown non-modally, so
			// this method returns as soon as the form appears. Shorter documents are generated
			// here, with the template language set, before the method returns.
			if (iNumPagineDich > 51)
			{
				GartaLix.frmWait f = new GartaLix.frmWait(sFileName, Segmento, iNumPagineDich, PathSalvataggioPdf, pLinguaModello);
				f.Show();
			}
			else
			{
				GartaLix.WKSNDichiarazione StampaClass = new GartaLix.WKSNDichiarazione();
				StampaClass.LinguaModello = pLinguaModello;
				StampaClass.GeneraPdf(sFileName);
				StampaClass = null;
			}
		}
	}
}
