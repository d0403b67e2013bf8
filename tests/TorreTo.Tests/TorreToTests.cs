/*
 * Tests TorreTo's pricing grid and its /xml_mod, /cub and cube-comparison jobs against rows, files
 * and folders written by each test. The pricing test fills cdaPricing for riferimenti 9901 and
 * 9902, opens frmDettaglioPricing, reads its private grid through Campo and exports it to Xls. The
 * file tests build folders under PathMain or under the per-instance radice, start the job with
 * Avvia or reflection, and read the files back. Dispose removes the pricing rows, the export and
 * radice, and cartelle restores the install folders.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using System.Reflection;
using DevExpress.XtraGrid;
using NPOI.HSSF.UserModel;
using NPOI.SS.UserModel;
using TorreTo;
using WKSN_Library;
using WKSystem.WKData;
using Xunit;
using static TorreTo.Tests.Comune;

namespace TorreTo.Tests
{
    /// <summary>
    /// 004 TorreTo's jobs /pricing, /xml_mod and /cub, run through the program's own forms on the MariaDB
    /// and the PathMain that setup/setup.sh prepares (MONO_IOMAP=all, under Xvfb); each test leaves rows, files and folders as it found them.
    /// </summary>
    [Collection("TorreTo")]
    public class TorreToTests : IDisposable
    {
        private static readonly string PathMain = WKSN_Reg.sn_PathMain;
        /// <summary>
        /// One fixed path shared by runs, deleted in Dispose after every test.
        /// </summary>
        private static readonly string Xls = Path.Combine(Path.GetTempPath(), "Pricing_test.xls");
        /// <summary>
        /// The Guid makes the folder unique per test instance, so Dispose can delete the whole tree
        /// without touching anything else.
        /// </summary>
        private readonly string radice = Path.Combine(Path.GetTempPath(), "torreto_xml_" + Guid.NewGuid().ToString("N"));
        private readonly CartelleComeTrovate cartelle = new CartelleComeTrovate();

        public void Dispose()
        {
            using (var cdg = Apri(eWKProduct.CdG))
            {
                // Pricing rows go before their riferimenti. Both are deleted on the CdG connection
                // where the test wrote them.
                Esegui(cdg, "DELETE FROM cdaPricing WHERE cpc_IDRiferimento IN (?, ?)", 9901, 9902);
                Esegui(cdg, "DELETE FROM opRiferimenti WHERE rif_ID IN (?, ?)", 9901, 9902);
            }
            File.Delete(Xls);
            if (Directory.Exists(radice)) Directory.Delete(radice, true);
            cartelle.Dispose();
        }

        private static object Campo(object oggetto, string nome)
        {
            // Reads an instance field that is not public, such as the form's grid control.
            return oggetto.GetType().GetField(nome, BindingFlags.Instance | BindingFlags.NonPublic).GetValue(oggetto);
        }

        [Fact]
        public void PricingMostraGliScaglioniComeLiMappaEdEsportaLeRighe()
        {
            using (var cdg = Apri(eWKProduct.CdG))
            {
                Esegui(cdg, "INSERT INTO opRiferimenti (rif_ID, rif_Descrizione) VALUES (9901, 'zz Studio Prova'), (9902, 'zz Notaio Prova')");
                string ins = "INSERT INTO cdaPricing (cpc_IDRiferimento, cpc_Anno, cpc_DescrASA, cpc_CodSede, cpc_DescrSede, cpc_ValoreDa, cpc_ValoreA, cpc_ValorePricing, cpc_TotaleAtti) VALUES (?, 2024, ?, 'SEDE_ND', 'Nessuna sede', ?, ?, 100, 1)";
                Esegui(cdg, ins, 9901, "Compravendite", 0, 0);
                // Bounds of -1 and -1 for Societario, but the same bounds for Mutui below show a
                // different mapping, so the grid's text depends on the area as well as the values.
                Esegui(cdg, ins, 9901, "Societario", -1, -1);
                Esegui(cdg, ins, 9901, "Mutui", -1, -1);
                Esegui(cdg, ins, 9902, "Vari", 1000, 50000);
            }

            using (var form = new frmDettaglioPricing())
            {
                form.Initialize();
                var griglia = (GridControl)Campo(form, "gcDettaglio");
                // The "zz " prefix keeps only this test's rows out of whatever else the pricing
                // table holds.
                var righe = ((DataTable)griglia.DataSource).Rows.Cast<DataRow>().Where(r => r["Riferimento"].ToString().StartsWith("zz ")).ToList();
                Assert.Equal(4, righe.Count);
                Func<string, string> scaglione = area =>
                {
                    DataRow r = righe.Single(x => x["Area"].ToString() == area);
                    return r["ValoreInizialeScaglione"] + "-" + r["ValoreFinaleScaglione"];
                };
                // Bounds 0 and 0 show as "*-*", -1 and -1 show as "37001-4650000" for Societario
                // and "**-**" for Mutui, and ordinary bounds are shown as they are.
                Assert.Equal("*-*", scaglione("Compravendite"));
                Assert.Equal("37001-4650000", scaglione("Societario"));
                Assert.Equal("**-**", scaglione("Mutui"));
                Assert.Equal("1000-50000", scaglione("Vari"));
                Assert.Equal("zz Notaio Prova", righe.Single(x => x["Area"].ToString() == "Vari")["Riferimento"]);

                griglia.ExportToXls(Xls);
                ISheet foglio = new HSSFWorkbook(File.OpenRead(Xls)).GetSheetAt(0);
                Assert.Equal("Riferimento", foglio.GetRow(0).GetCell(0).StringCellValue);
                Assert.Equal("Inizio Scaglione", foglio.GetRow(0).GetCell(4).StringCellValue);
                // Row 0 is the header and NPOI's LastRowNum is zero-based, so it equals the number
                // of data rows.
                Assert.Equal(((DataTable)griglia.DataSource).Rows.Count, foglio.LastRowNum);
                Assert.Contains(Enumerable.Range(1, foglio.LastRowNum).Select(i => foglio.GetRow(i)),
                                r => r.GetCell(0).StringCellValue == "zz Studio Prova" && r.GetCell(1).StringCellValue == "Societario" && r.GetCell(4).StringCellValue == "37001");
            }
        }

        [Fact]
        public void XmlModRinominaLeDidascalieEScriveIlLog()
        {
            // The job is given radice and is expected to look under this fixed subpath inside it.
            string cartella = Path.Combine(radice, "Notaro98", "Suite Notaro", "CDG", "Xml");
            Directory.CreateDirectory(cartella);
            string vecchio = "<x><property name=\"Caption\">Nro Atti</property><property name=\"Name\">Compensi fatturati</property>" +
                             "<property name=\"FieldName\">[Measures].[Onorari di repertorio]</property></x>";
            File.WriteAllText(Path.Combine(cartella, "Ricavi.xml"), vecchio);
            File.WriteAllText(Path.Combine(cartella, "standard_Ricavi.xml"), vecchio);
            // This file contains "Nro Atti Incassati" along with an old caption, and is expected
            // to stay byte for byte as written.
            string giaFatto = "<x><property name=\"Name\">Nro Atti Incassati</property><property name=\"Caption\">Nro Atti</property></x>";
            File.WriteAllText(Path.Combine(cartella, "Fatto.xml"), giaFatto);

            Avvia("/xml_mod", radice);

            Assert.Equal("<x><property name=\"Caption\">Nro Atti Incassati</property><property name=\"Name\">Compensi Incassati</property>" +
                         "<property name=\"FieldName\">[Measures].[Onorari Incassati]</property></x>", File.ReadAllText(Path.Combine(cartella, "Ricavi.xml")));
            // Files whose names start with standard_ are left unchanged even though their text
            // matches.
            Assert.Equal(vecchio, File.ReadAllText(Path.Combine(cartella, "standard_Ricavi.xml")));
            Assert.Equal(giaFatto, File.ReadAllText(Path.Combine(cartella, "Fatto.xml")));
            Assert.Contains("INIZIO elaborazione parametro: /xml_mod " + radice, File.ReadAllText(LogCdg));
        }

        [Fact]
        public void CubCopiaInBackupLanciaGliScriptECopiaNellaCartellaCondivisa()
        {
            // Four levels up from the test output folder. Putting it first on PATH makes the
            // script host started by /cub resolve to the stub.
            string stub = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "WindowsScriptHost"));
            Environment.SetEnvironmentVariable("PATH", stub + Path.PathSeparator + Environment.GetEnvironmentVariable("PATH"));
            string cubi = Path.Combine(PathMain, "CDG", "Cubi");
            string condivisa = Path.Combine(PathMain, "Suite Notaro", "CDG", "Cubi");
            Directory.CreateDirectory(cubi);
            string script = Path.Combine(PathMain, "Suite Notaro", "CDG", "Script", "zzProva.vbs");
            Directory.CreateDirectory(Path.GetDirectoryName(script));
            // A script that exits with code 0.
            File.WriteAllText(script, "WScript.Quit 0");
            File.WriteAllText(Path.Combine(cubi, "zzProva.cub"), "cubo");
            // Removes any earlier copy, so the assert proves that /cub itself copied the cube.
            File.Delete(Path.Combine(condivisa, "zzProva.cub"));

            Avvia("/cub");

            Assert.Equal("cubo", File.ReadAllText(Path.Combine(PathMain, "CDG", "Cubi_bkp", "zzProva.cub")));
            Assert.Equal("cubo", File.ReadAllText(Path.Combine(condivisa, "zzProva.cub")));
        }

        [Fact]
        public void ConfrontaCubiRipristinaDalBackupICubiMancantiOPiuVecchi()
        {
            string cubi = Path.Combine(PathMain, "CDG", "Cubi"), bkp = Path.Combine(PathMain, "CDG", "Cubi_bkp");
            Directory.CreateDirectory(cubi);
            Directory.CreateDirectory(bkp);
            File.WriteAllText(Path.Combine(bkp, "zzMancante.cub"), "bkp");
            File.Delete(Path.Combine(cubi, "zzMancante.cub"));
            File.WriteAllText(Path.Combine(bkp, "zzVecchio.cub"), "bkp");
            File.WriteAllText(Path.Combine(cubi, "zzVecchio.cub"), "vecchio");
            // The copy in Cubi is dated 2020 while the backup is new, so it counts as older.
            File.SetLastWriteTime(Path.Combine(cubi, "zzVecchio.cub"), new DateTime(2020, 1, 1));
            File.WriteAllText(Path.Combine(bkp, "zzNuovo.cub"), "bkp");
            // The backup is dated 2020 here, so the copy in Cubi is newer and must be kept.
            File.SetLastWriteTime(Path.Combine(bkp, "zzNuovo.cub"), new DateTime(2020, 1, 1));
            File.WriteAllText(Path.Combine(cubi, "zzNuovo.cub"), "nuovo");

            // ConfrontaCubi is public static with no parameters, so it is called directly without
            // going through Main.
            typeof(frmDettaglioPricing).Assembly.GetType("TorreTo.Program").GetMethod("ConfrontaCubi").Invoke(null, null);

            Assert.Equal("bkp", File.ReadAllText(Path.Combine(cubi, "zzMancante.cub")));
            Assert.Equal("bkp", File.ReadAllText(Path.Combine(cubi, "zzVecchio.cub")));
            Assert.Equal("nuovo", File.ReadAllText(Path.Combine(cubi, "zzNuovo.cub")));
        }
    }
}
