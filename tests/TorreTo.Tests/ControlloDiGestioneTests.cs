/*
 * Tests TorreTo's cost, revenue, OLAP and price jobs against database rows written here, plus the
 * model classes those jobs use. Prepara writes a known set of riferimenti, accounting entries and
 * parcelle. Each database test then runs one job, either through a form handler reached by
 * reflection or through Avvia with the job's switch, and reads the results back with Righe, Costo
 * and Conta. Dispose calls Pulisci and restores the DATA_ABACO_ rows saved when the instance was
 * built. The last three tests need no database and check the percentage, merging and cost-per-act
 * rules directly.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using DevExpress.XtraEditors;
using SNControlloDiGestione.WKCdGDataModelObjects;
using SqlServerStandIn;
using SuiteNotaro.Olap;
using WKSN_Library;
using WKSystem.WKData;
using WKSystem.WKServicesLibrary;
using Xunit;
using static TorreTo.Tests.Comune;

namespace TorreTo.Tests
{
    /// <summary>
    /// 004 TorreTo's controllo di gestione: the default form's "Avanti", /SCRP, /olap and /prezzi through
    /// the program's own forms on the MariaDB that setup/setup.sh prepares (riferimento 9801 with notaio
    /// 9811 and accounting code ZZC1, riferimento 9802 without one), and the rules they rest on. Each test leaves
    /// rows, the DATA_ABACO_ dates and the install folders as it found them.
    /// </summary>
    [Collection("TorreTo")]
    public class ControlloDiGestioneTests : IDisposable
    {
        /// <summary>
        /// Read once for the whole class. Every expected year in these tests is counted back from
        /// it, so a run that crosses New Year could see jobs use a later year than these values.
        /// </summary>
        private static readonly int Anno = DateTime.Now.Year;
        /// <summary>
        /// The configuration codes that Prepara sets to "ZZR", the summary that cntRiepiloghi maps
        /// to the Z61 and Z63 accounts. Pulisci deletes the same codes.
        /// </summary>
        private static readonly string[] Riepiloghi = { "RIEPILOGO_9801_0", "RIEPILOGO_9801_9811", "RIEPILOGO_9802_0" };
        /// <summary>
        /// xUnit builds a new instance for each test, so this snapshot of every DATA_ABACO_ row is
        /// taken before Prepara deletes them. Dispose puts the same rows back.
        /// </summary>
        private readonly List<object[]> dateAbaco = Righe(eWKProduct.suite_notaro, "SELECT cfg_CodConfig, cfg_Valore, cfg_IDRiferimento, cfg_IDModulo, cfg_IDSottoModulo " +
                                                          "FROM ntrConfigurazioni WHERE cfg_CodConfig LIKE ?", "DATA_ABACO_%");
        private readonly CartelleComeTrovate cartelle = new CartelleComeTrovate();

        /// <summary>
        /// Pulisci runs before the restore because it opens its own connections and removes the
        /// computed rows first. The DATA_ABACO_ rows are then deleted and reinserted whole,
        /// including any the job wrote, so the table ends exactly as the snapshot had it.
        /// </summary>
        public void Dispose()
        {
            Pulisci();
            using (var n = Apri(eWKProduct.suite_notaro))
            {
                Esegui(n, "DELETE FROM ntrConfigurazioni WHERE cfg_CodConfig LIKE ?", "DATA_ABACO_%");
                foreach (object[] riga in dateAbaco)
                    Esegui(n, "INSERT INTO ntrConfigurazioni (cfg_CodConfig, cfg_Valore, cfg_IDRiferimento, cfg_IDModulo, cfg_IDSottoModulo) VALUES (?, ?, ?, ?, ?)", riga);
            }
            cartelle.Dispose();
        }

        /// <summary>
        /// Opens its own connection for each query and binds valori to the '?' markers in order.
        /// Each row is copied into an object[] before the reader closes, so callers can compare
        /// boxed values such as 2 or 1000.0 directly.
        /// </summary>
        private static List<object[]> Righe(eWKProduct prodotto, string sql, params object[] valori)
        {
            var righe = new List<object[]>();
            using (var conn = Apri(prodotto))
            using (var cmd = new OleDbCommand(sql, conn.OleDbConnection))
            {
                foreach (object v in valori) cmd.Parameters.AddWithValue("?", v);
                using (var dr = cmd.ExecuteReader())
                    while (dr.Read())
                    {
                        var riga = new object[dr.FieldCount];
                        dr.GetValues(riga);
                        righe.Add(riga);
                    }
            }
            return righe;
        }

        /// <summary>Two riferimenti, their summary ZZR (1 PL = accounts Z61*, 3 ALSA = Z63*), the entries and the parcelle; nothing computed yet.</summary>
        private static void Prepara()
        {
            // Runs Pulisci first so that rows left by an aborted earlier run can't double the
            // totals checked below.
            Pulisci();
            using (var n = Apri(eWKProduct.suite_notaro))
            {
                Esegui(n, "INSERT INTO opRiferimenti (rif_ID, rif_Descrizione, rif_Visibile, rif_CodContab) VALUES (9801, 'zz CdG Studio', 1, 'ZZC1'), (9802, 'zz CdG Senza Conto', 1, NULL)");
                Esegui(n, "INSERT INTO opNotai (not_ID, not_Cognome, not_Nome, not_IDRiferimento) VALUES (9811, 'Neri', 'Paolo', 9801)");
                // Gives riferimento 9801 (with and without notaio 9811) and riferimento 9802 the
                // ZZR summary. Riferimento 9802 has no accounting code, so it still has no
                // entries.
                foreach (string chiave in Riepiloghi)
                    WKSN_LibQuery.InsertInConfigurazione(n, 0, 0, 0, "ZZR", chiave);
                // With no DATA_ABACO_ dates, the jobs treat every year as not yet computed.
                Esegui(n, "DELETE FROM ntrConfigurazioni WHERE cfg_CodConfig LIKE 'DATA_ABACO_%'");
                Esegui(n, "INSERT INTO cntSedi (sed_Codice, sed_Descrizione) VALUES ('ZZMI', 'zz Milano'), ('ZZRM', 'zz Roma')");
                Esegui(n, "INSERT INTO cntRiepiloghi (rie_Riepilogo, rie_Codice, rie_Conto) VALUES ('ZZR', '1 PL', 'Z61'), ('ZZR', '3 ALSA', 'Z63')");
                string mov = "INSERT INTO cntMovimenti (mov_CodiceContab, mov_Data, mov_Conto, mov_CodSede, mov_Importo) VALUES ('ZZC1', ?, ?, ?, ?)";
                Esegui(n, mov, new DateTime(Anno - 2, 1, 15), "Z61.01", "ZZMI", 100);
                Esegui(n, mov, new DateTime(Anno - 2, 3, 10), "Z61.02", "ZZMI", 50);
                // An empty sede code. AvantiScrive... expects these 200 under SEDE_ND and C.3, the
                // "3 ALSA" line.
                Esegui(n, mov, new DateTime(Anno - 2, 2, 1), "Z63.01", "", 200);
                Esegui(n, mov, new DateTime(Anno - 1, 6, 1), "Z61.01", "ZZRM", 70);
                Esegui(n, mov, new DateTime(Anno, 1, 1), "Z61.01", "ZZRM", 30);
            }
            using (var c = Apri(eWKProduct.CdG))
            {
                // The same parcella in both tables. The OLAP job turns it into one "I" row and one
                // "S" row, and the ricavi are expected to take pcr_Compensi 1000, not pcr_Onorari
                // 600.
                foreach (string tabella in new[] { "stsRepParcIncassati", "stsRepParcSospesi" })
                {
                    Esegui(c, "INSERT INTO " + tabella + " (pcr_Anno, pcr_Mese, pcr_IDRiferimento, pcr_IDNotaio, pcr_CodSede, pcr_DescrSede, pcr_CodASA, pcr_DescrASA, pcr_Committente, pcr_NroAtti, pcr_Onorari, pcr_Compensi) " +
                                 "VALUES (?, 1, 9801, 9811, 'ZZMI', 'zz Milano', 'A.1', 'Compravendite', 'Rossi', 2, 600, 1000)", Anno - 2);
                }
            }
        }

        /// <summary>Removes what Prepara writes and what the jobs compute from it.</summary>
        private static void Pulisci()
        {
            using (var n = Apri(eWKProduct.suite_notaro))
            {
                // The notaio goes before its riferimento, the reverse of the order Prepara inserts
                // them in.
                Esegui(n, "DELETE FROM opNotai WHERE not_ID = 9811");
                Esegui(n, "DELETE FROM opRiferimenti WHERE rif_ID IN (9801, 9802)");
                foreach (string chiave in Riepiloghi)
                    WKSN_LibQuery.DeleteInConfigurazione(n, 0, 0, 0, "", chiave);
                Esegui(n, "DELETE FROM cntSedi WHERE sed_Codice IN ('ZZMI', 'ZZRM')");
                Esegui(n, "DELETE FROM cntRiepiloghi WHERE rie_Riepilogo = 'ZZR'");
                Esegui(n, "DELETE FROM cntMovimenti WHERE mov_CodiceContab = 'ZZC1'");
                // The detail rows have to go before cdaPrezzoAttoStorico, because this subquery
                // finds them through the parent rows' pas_ID.
                Esegui(n, "DELETE FROM cdaDettaglioPrezzoAttoStorico WHERE dps_IDPrezzoStorico IN (SELECT pas_ID FROM cdaPrezzoAttoStorico WHERE pas_IDRiferimento IN (?, ?))", 9801, 9802);
                // Each string already ends in its column name, so the concatenation gives, for
                // example, "DELETE FROM cdaCostiAnno WHERE cca_IDRiferimento IN (9801, 9802)".
                foreach (string tabella in new[] { "cdaCostiAnno WHERE cca_IDRiferimento", "cdaRicaviAnno WHERE cra_IDRiferimento", "cdaPrezzoAttoStorico WHERE pas_IDRiferimento" })
                    Esegui(n, "DELETE FROM " + tabella + " IN (9801, 9802)");
            }
            using (var c = Apri(eWKProduct.CdG))
            {
                foreach (string tabella in new[] { "stsRepParcIncassati", "stsRepParcSospesi" })
                    Esegui(c, "DELETE FROM " + tabella + " WHERE pcr_IDRiferimento = 9801");
                Esegui(c, "DELETE FROM cdgOlapRicavi WHERE IDRiferimento = 9801");
                Esegui(c, "DELETE FROM cdgOlapCommittenti WHERE IDRiferimento = 9801");
            }
        }

        /// <summary>
        /// Reaches private members as well, such as the forms' btnAggiorna_Click and CreaCosti. The
        /// arguments have to match the method's parameter types, because Invoke does no conversion.
        /// </summary>
        private static void Invoca(object oggetto, string metodo, params object[] argomenti)
        {
            oggetto.GetType().GetMethod(metodo, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public).Invoke(oggetto, argomenti);
        }

        /// <summary>
        /// Single throws when there are no rows or more than one, so each use also checks that the
        /// job wrote exactly one row for that year, notaio, sede, month and cost code.
        /// </summary>
        private static object[] Costo(int anno, int idNotaio, string sede, int mese, string codice)
        {
            return Righe(eWKProduct.suite_notaro, "SELECT cca_Valore, cca_Percentuale, cca_DescrCostoASA FROM cdaCostiAnno WHERE cca_IDRiferimento = 9801 AND cca_Anno = ? " +
                         "AND cca_IDNotaio = ? AND cca_CodSede = ? AND cca_Mese = ? AND cca_CodCostoASA = ?", anno, idNotaio, sede, mese, codice).Single();
        }

        /// <summary>
        /// Convert.ToInt32 accepts whichever integer type the provider returns for COUNT(*), so
        /// results compare with int literals.
        /// </summary>
        private static int Conta(eWKProduct prodotto, string sql, params object[] valori)
        {
            return Convert.ToInt32(Righe(prodotto, sql, valori).Single()[0]);
        }

        [Fact]
        public void AvantiScriveCostiPerSedeEMeseRicaviTabelleOlapEDataDegliAnniStorici()
        {
            Prepara();
            using (var form = new frmCDGDBAnalisi())
                Invoca(form, "btnAggiorna_Click", null, EventArgs.Empty);

            // ABACO_STORICO_NUMANNI as setup ships it, 3: the default form does the years now-2 and now-3
            Assert.Equal(new object[] { 150.0, 100.0, "Prestazioni di lavoro" }, Costo(Anno - 2, 9811, "ZZMI", 0, "C.1"));
            // Month 1 holds only the 100 entry from 15 January. Month 0 adds the 50 from March to
            // it, giving 150 at 100%.
            Assert.Equal(100.0, Costo(Anno - 2, 9811, "ZZMI", 1, "C.1")[0]);
            Assert.Equal(0.0, Costo(Anno - 2, 9811, "ZZMI", 2, "C.1")[0]);
            // The March entry of 50 is expected under IDNotaio 0 for month 3, not under notaio
            // 9811.
            Assert.Equal(50.0, Costo(Anno - 2, 0, "ZZMI", 3, "C.1")[0]);
            Assert.Equal(200.0, Costo(Anno - 2, 0, "SEDE_ND", 0, "C.3")[0]);
            // Only years now-2 and now-3 may have cost rows. The entries dated now-1 and now are
            // left alone by the default form.
            Assert.Equal(0, Conta(eWKProduct.suite_notaro, "SELECT COUNT(*) FROM cdaCostiAnno WHERE cca_IDRiferimento = 9801 AND cca_Anno NOT IN (?, ?)", Anno - 2, Anno - 3));

            Assert.Equal(new object[] { 2, 1000.0 }, Righe(eWKProduct.suite_notaro, "SELECT cra_NroAtti, cra_Valore FROM cdaRicaviAnno WHERE cra_IDRiferimento = 9801 " +
                         "AND cra_Anno = ? AND cra_Mese = 0 AND cra_CodSede = 'ZZMI' AND cra_CodASA = 'A.1'", Anno - 2).Single());
            // One "I" row and one "S" row, from the same parcella written into stsRepParcIncassati
            // and stsRepParcSospesi.
            Assert.Equal(new[] { "I", "S" }, Righe(eWKProduct.CdG, "SELECT Stato FROM cdgOlapRicavi WHERE IDRiferimento = 9801 AND anno = ? ORDER BY Stato", Anno - 2).Select(r => r[0]));
            Assert.Equal(2, Conta(eWKProduct.CdG, "SELECT COUNT(*) FROM cdgOlapCommittenti WHERE IDRiferimento = 9801 AND Committente = 'Rossi' AND anno = ?", Anno - 2));
            using (var n = Apri(eWKProduct.suite_notaro))
            {
                Assert.NotEqual("", WKSN_LibQuery.GetValoreConfigurazione(n, 0, 0, 0, "DATA_ABACO_" + (Anno - 2)));
                Assert.NotEqual("", WKSN_LibQuery.GetValoreConfigurazione(n, 0, 0, 0, "DATA_ABACO_" + (Anno - 3)));
                // Year now-1 is not done by this form, so it gets no date.
                Assert.Equal("", WKSN_LibQuery.GetValoreConfigurazione(n, 0, 0, 0, "DATA_ABACO_" + (Anno - 1)));
            }
        }

        [Fact]
        public void ScrpStoricoFaLAnnoScorsoESilenziosoLAnnoCorrente()
        {
            Prepara();
            string log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, WKLogService.NomeFileLog);
            // Only the text appended after this offset is checked later, so older runs' lines in
            // the same log can't affect the assertion.
            int inizio = File.Exists(log) ? File.ReadAllText(log).Length : 0;
            using (var form = new frmCDGDBAnalisiCubi())
            {
                // The radio group is set only after InitializeContent. Index 0 is the choice that
                // the asserts below show computes year now-1 alone.
                form.InitializeContent();
                ((RadioGroup)form.GetType().GetField("rdButtons", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(form)).SelectedIndex = 0;
                Invoca(form, "btnAggiorna_Click", null, EventArgs.Empty);
            }
            // 70 is the 1 June entry of year now-1 at ZZRM, placed in month 6.
            Assert.Equal(70.0, Costo(Anno - 1, 9811, "ZZRM", 6, "C.1")[0]);
            Assert.Equal(0, Conta(eWKProduct.suite_notaro, "SELECT COUNT(*) FROM cdaCostiAnno WHERE cca_IDRiferimento = 9801 AND cca_Anno <> ?", Anno - 1));
            // The OLAP connection's opening is logged without its connection string.
            Assert.DoesNotContain(new WKConnection(eWKProduct.suite_notaro_temporary).ConnectionString, File.ReadAllText(log).Substring(inizio));

            // The command-line run computes the current year. Its single entry of 30, dated 1
            // January, is expected as month 0's total.
            Avvia("/SCRP", "/silent");

            Assert.Equal(30.0, Costo(Anno, 9811, "ZZRM", 0, "C.1")[0]);
            using (var n = Apri(eWKProduct.suite_notaro))
            {
                Assert.NotEqual("", WKSN_LibQuery.GetValoreConfigurazione(n, 0, 0, 0, "DATA_ABACO_" + (Anno - 1)));
                Assert.NotEqual("", WKSN_LibQuery.GetValoreConfigurazione(n, 0, 0, 0, "DATA_ABACO_" + Anno));
            }
        }

        [Fact]
        public void RiferimentoSenzaCodiceContabileSaltatoENelLog()
        {
            Prepara();
            Directory.CreateDirectory(Path.GetDirectoryName(LogCdg));   // as the program's start does
            // As in the SCRP test, only the log text written after this length is searched.
            int inizio = File.Exists(LogCdg) ? File.ReadAllText(LogCdg).Length : 0;
            using (var form = new frmCDGDBAnalisiCubi())
            using (var n = Apri(eWKProduct.suite_notaro))
                Invoca(form, "CreaCosti", 0, 0, n, Anno - 2, false);

            Assert.Equal(0, Conta(eWKProduct.suite_notaro, "SELECT COUNT(*) FROM cdaCostiAnno WHERE cca_IDRiferimento = 9802"));
            Assert.True(Conta(eWKProduct.suite_notaro, "SELECT COUNT(*) FROM cdaCostiAnno WHERE cca_IDRiferimento = 9801") > 0);
            string log = File.ReadAllText(LogCdg).Substring(inizio);
            int riga = log.IndexOf("IDAssociazione: 9802; IDNotaio: 0");
            Assert.True(riga >= 0);
            // The line after the 9802 entry is expected to end right after "riepilogo elaborato:
            // ", so the log shows an empty summary for the riferimento that was skipped.
            Assert.Contains("riepilogo elaborato: " + Environment.NewLine, log.Substring(riga));
        }

        [Fact]
        public void OlapRiempieSoloGliAnniConParcelleESenzaRigheOlap()
        {
            Prepara();
            using (var c = Apri(eWKProduct.CdG))
            {
                // Clears both years first so that any earlier OLAP rows for 1998 and 1999 can't
                // decide which year the job fills.
                Esegui(c, "DELETE FROM cdgOlapRicavi WHERE anno IN (1998, 1999)");
                Esegui(c, "DELETE FROM cdgOlapCommittenti WHERE anno IN (1998, 1999)");
                Esegui(c, "INSERT INTO stsRepParcIncassati (pcr_Anno, pcr_Mese, pcr_IDRiferimento, pcr_IDNotaio, pcr_CodASA, pcr_Committente, pcr_NroAtti, pcr_Onorari, pcr_Compensi) " +
                          "VALUES (1999, 4, 9801, 9811, 'A.2', 'Bianchi', 1, 300, 400), (1999, 4, 9801, 9811, 'A.2', 'Verdi', 2, 500, 800), (1998, 1, 9801, 9811, 'A.1', 'Bianchi', 1, 1, 1)");
                // Year 1998 has parcelle but already has an OLAP row. The assert at the end
                // expects its NroAtti 99 untouched, so that year is not rebuilt.
                Esegui(c, "INSERT INTO cdgOlapRicavi (anno, mese, IDRiferimento, IDNotaio, Stato, NroAtti) VALUES (1998, 1, 9801, 9811, 'I', 99)");
            }

            Avvia("/olap");

            // The two 1999 parcelle in month 4 are summed: atti 1+2=3, onorari 300+500=800,
            // compensi 400+800=1200.
            Assert.Equal(new object[] { 4, 3, 800.0, 1200.0 }, Righe(eWKProduct.CdG, "SELECT mese, NroAtti, Onorari, Compensi FROM cdgOlapRicavi WHERE anno = 1999 AND Stato = 'I'").Single());
            // One committenti row each for Bianchi and Verdi in 1999.
            Assert.Equal(2, Conta(eWKProduct.CdG, "SELECT COUNT(*) FROM cdgOlapCommittenti WHERE anno = 1999"));
            Assert.Equal(new object[] { 99 }, Righe(eWKProduct.CdG, "SELECT NroAtti FROM cdgOlapRicavi WHERE anno = 1998").Single());
        }

        [Fact]
        public void PrezziRicalcolaIlCostoPerAttoPerSedeEMese()
        {
            Prepara();
            using (var n = Apri(eWKProduct.suite_notaro))
            {
                string costo = "INSERT INTO cdaCostiAnno (cca_Anno, cca_Mese, cca_IDNotaio, cca_IDRiferimento, cca_CodSede, cca_DescrSede, cca_CodCostoASA, cca_DescrCostoASA, cca_Valore) VALUES (?, 0, 9811, 9801, 'ZZMI', 'zz Milano', ?, ?, ?)";
                // Costs total 600+300=900 and revenues total 1500+900=2400. Each area's cost is
                // 900 times its share of revenue.
                Esegui(n, costo, Anno - 2, "C.1", "Prestazioni di lavoro", 600);
                Esegui(n, costo, Anno - 2, "C.3", "Costi di struttura", 300);
                string ricavo = "INSERT INTO cdaRicaviAnno (cra_Anno, cra_Mese, cra_IDNotaio, cra_IDRiferimento, cra_CodSede, cra_DescrSede, cra_CodASA, cra_DescrASA, cra_NroAtti, cra_Valore) VALUES (?, 0, 9811, 9801, 'ZZMI', 'zz Milano', ?, ?, ?, ?)";
                Esegui(n, ricavo, Anno - 2, "A.1", "Compravendite", 3, 1500);
                Esegui(n, ricavo, Anno - 2, "A.2", "Mutui", 1, 900);
            }

            Avvia("/prezzi");

            var prezzi = Righe(eWKProduct.suite_notaro, "SELECT pas_CodASA, pas_NroAtti, pas_Costo, pas_CostoAtto, pas_ID FROM cdaPrezzoAttoStorico WHERE pas_IDRiferimento = 9801 " +
                               "AND pas_IDNotaio = 9811 AND pas_Anno = ? AND pas_Mese = 0 AND pas_CodSede = 'ZZMI' ORDER BY pas_CodASA", Anno - 2);
            // A.1: 900·1500/2400 = 562.5, then divided by its 3 atti gives 187.5 per act.
            Assert.Equal(new object[] { "A.1", 3, 562.5, 187.5 }, prezzi[0].Take(4));
            // A.2: 900·900/2400 = 337.5, and with 1 atto the cost per act is the same.
            Assert.Equal(new object[] { "A.2", 1, 337.5, 337.5 }, prezzi[1].Take(4));
            // The first detail row of A.1 is its share of C.1: 600·1500/2400 = 375.
            Assert.Equal(new object[] { "C.1", 375.0 }, Righe(eWKProduct.suite_notaro, "SELECT dps_CodCostoASA, dps_Valore FROM cdaDettaglioPrezzoAttoStorico WHERE dps_IDPrezzoStorico = ? ORDER BY dps_CodCostoASA", prezzi[0][4])[0]);
            // Besides the per-sede rows, the job writes one row per area under sede 'TUTTE'.
            Assert.Equal(2, Conta(eWKProduct.suite_notaro, "SELECT COUNT(*) FROM cdaPrezzoAttoStorico WHERE pas_IDRiferimento = 9801 AND pas_Anno = ? AND pas_Mese = 0 AND pas_CodSede = 'TUTTE'", Anno - 2));
        }

        [Fact]
        public void PercentualiSulTotaleEZeroQuandoIlTotaleEZero()
        {
            // Each value over the list's total: 300/400 = 75 and 100/400 = 25.
            var costi = new List<WKCdGCostoAnno> { new WKCdGCostoAnno { Valore = 300 }, new WKCdGCostoAnno { Valore = 100 } };
            WKCdGCostoAnno.CalcolaPercentuali(costi);
            Assert.Equal(new[] { 75.0, 25.0 }, costi.Select(c => c.Percentuale));
            // The 50 already present is overwritten with 0 when the total is zero, rather than
            // being kept.
            var ricavi = new List<WKCdGRicavoAnno> { new WKCdGRicavoAnno { Valore = 0, Percentuale = 50 }, new WKCdGRicavoAnno { Valore = 0 } };
            WKCdGRicavoAnno.CalcolaPercentuali(ricavi);
            Assert.Equal(new[] { 0.0, 0.0 }, ricavi.Select(r => r.Percentuale));
        }

        [Fact]
        public void AccorpamentoUnaRigaPerVoceEPerArea()
        {
            var costi = new List<WKCdGCostoAnno>();
            foreach (string sede in new[] { "MI", "RM" })
                foreach (string voce in new[] { "C.1", "C.2", "C.3", "C.4" })
                    costi.Add(new WKCdGCostoAnno { CodSede = sede, CodCostoASA = voce, Valore = voce == "C.2" ? 10 : 1 });
            // The eight costs, four codes in each of two sedi, become one row per code in code
            // order, each summing both sedi: C.2 is 10+10=20 and the others are 1+1=2.
            CCDGIndicatoriProvider.accorpaListaCosti(ref costi);
            Assert.Equal(new[] { "C.1", "C.2", "C.3", "C.4" }, costi.Select(c => c.CodCostoASA));
            Assert.Equal(new[] { 2.0, 20.0, 2.0, 2.0 }, costi.Select(c => c.Valore));

            var ricavi = new List<WKCdGRicavoAnno>();
            for (int i = 0; i < 12; i++)
                ricavi.Add(new WKCdGRicavoAnno { CodASA = "A." + (i % 3), NroAtti = 1, Valore = 100 });
            CCDGIndicatoriProvider.accorpaListaRicavi(ref ricavi);
            Assert.Equal(new[] { "A.0", "A.1", "A.2" }, ricavi.Select(r => r.CodASA));
            Assert.All(ricavi, r => { Assert.Equal(4, r.NroAtti); Assert.Equal(400.0, r.Valore); });
        }

        [Fact]
        public void CostoPerAttoRipartitoSuiRicaviConRicaricoEZeroSenzaAtti()
        {
            var costi = new List<WKCdGCostoAnno> { new WKCdGCostoAnno { CodCostoASA = "C.1", Valore = 800 }, new WKCdGCostoAnno { CodCostoASA = "C.5", Valore = 200 } };
            var ricavi = new List<WKCdGRicavoAnno>
            {
                new WKCdGRicavoAnno { CodASA = "A.1", CodSede = "MI", NroAtti = 4, Valore = 600 },
                new WKCdGRicavoAnno { CodASA = "A.2", CodSede = "MI", NroAtti = 0, Valore = 400 },
            };
            // Percentages are set before the calculator runs. Here they are 600/1000=60% and
            // 400/1000=40%, and these shares split the costs.
            WKCdGRicavoAnno.CalcolaPercentuali(ricavi);

            // The total cost of 800+200=1000 is divided 60/40 into 600 and 400. A.1's 600 over 4
            // atti gives 150 per act. The argument 10 raises that to a price of 165, and 5 becomes
            // Mese on every result, next to the year 2024.
            List<WKCdGPrezzoAttoStorico> storici = new WKCalcolatoreCostoAtto(2024, costi, ricavi, 10, 5).CostiStorici;

            Assert.Equal(new[] { 600.0, 400.0 }, storici.Select(s => s.Costo));
            Assert.Equal(150.0, storici[0].CostoAtto);
            Assert.Equal(165.0, storici[0].PrezzoAtto, 6);
            // A.1's detail rows are its 60% of each cost: 800·0.6=480 and 200·0.6=120.
            Assert.Equal(new[] { 480.0, 120.0 }, storici[0].Dettagli.Select(d => d.Valore));
            // A.2 has no atti, so its cost per act is 0 rather than a division by zero.
            Assert.Equal(0.0, storici[1].CostoAtto);
            Assert.Equal(new[] { 2024, 5 }, new[] { storici[1].Anno, storici[1].Mese });
            Assert.Equal("MI", storici[1].CodSede);
        }
    }
}
