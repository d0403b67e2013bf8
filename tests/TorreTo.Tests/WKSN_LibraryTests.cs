/*
 * Tests WKSN_Library's configuration calls and its riferimento and notaio lists on the notaro
 * database. ConfigurazioneScrittaAggiornataECancellata writes, reads and deletes the
 * ZZ_PROVA_TORRETO code for riferimenti 0 and 7. RiferimentiVisibiliConINotaiEICodiciContabili
 * writes two riferimenti and two notai and checks the filters, descriptions and accounting codes
 * returned. Dispose deletes these rows and both configuration entries, notai first.
 */
using System;
using System.Collections;
using System.Linq;
using WKSN_Library;
using WKSystem.WKData;
using Xunit;
using static TorreTo.Tests.Comune;

namespace TorreTo.Tests
{
    /// <summary>WKSN_Library's configuration values and riferimenti, on the notaro database; each test removes the rows it wrote.</summary>
    [Collection("TorreTo")]
    public class WKSN_LibraryTests : IDisposable
    {
        public void Dispose()
        {
            using (var conn = Apri(eWKProduct.suite_notaro))
            {
                Esegui(conn, "DELETE FROM opNotai WHERE not_ID IN (?, ?)", 9911, 9912);
                Esegui(conn, "DELETE FROM opRiferimenti WHERE rif_ID IN (?, ?)", 9901, 9902);
                // The code is deleted for riferimento 0 and again for 7, because each delete only
                // covers the riferimento passed.
                WKSN_LibQuery.DeleteInConfigurazione(conn, 0, 0, 0, "", "ZZ_PROVA_TORRETO");
                WKSN_LibQuery.DeleteInConfigurazione(conn, 7, 0, 0, "", "ZZ_PROVA_TORRETO");
            }
        }

        [Fact]
        public void ConfigurazioneScrittaAggiornataECancellata()
        {
            using (var conn = Apri(eWKProduct.suite_notaro))
            {
                // Starts from no value, because GetValoreConfigurazione returns "" for a code that
                // is not set.
                WKSN_LibQuery.DeleteInConfigurazione(conn, 0, 0, 0, "", "ZZ_PROVA_TORRETO");
                Assert.Equal("", WKSN_LibQuery.GetValoreConfigurazione(conn, 0, 0, 0, "ZZ_PROVA_TORRETO"));

                WKSN_LibQuery.InsertInConfigurazione(conn, 0, 0, 0, "01/01/2024 10:00", "ZZ_PROVA_TORRETO");
                WKSN_LibQuery.InsertInConfigurazione(conn, 0, 0, 0, "02/01/2024 11:00", "ZZ_PROVA_TORRETO");
                WKSN_LibQuery.InsertInConfigurazione(conn, 7, 0, 0, "altro riferimento", "ZZ_PROVA_TORRETO");
                // A second insert for the same riferimento replaces the value, and the read
                // returns the later one.
                Assert.Equal("02/01/2024 11:00", WKSN_LibQuery.GetValoreConfigurazione(conn, 0, 0, 0, "ZZ_PROVA_TORRETO"));
                Assert.Equal("altro riferimento", WKSN_LibQuery.GetValoreConfigurazione(conn, 7, 0, 0, "ZZ_PROVA_TORRETO"));

                // The value "qualsiasi" matches nothing stored, yet the row is deleted.
                // Riferimento 7's row stays.
                WKSN_LibQuery.DeleteInConfigurazione(conn, 0, 0, 0, "qualsiasi", "ZZ_PROVA_TORRETO");
                Assert.Equal("", WKSN_LibQuery.GetValoreConfigurazione(conn, 0, 0, 0, "ZZ_PROVA_TORRETO"));
                Assert.Equal("altro riferimento", WKSN_LibQuery.GetValoreConfigurazione(conn, 7, 0, 0, "ZZ_PROVA_TORRETO"));
            }
        }

        [Fact]
        public void RiferimentiVisibiliConINotaiEICodiciContabili()
        {
            using (var conn = Apri(eWKProduct.suite_notaro))
            {
                Esegui(conn, "INSERT INTO opRiferimenti (rif_ID, rif_Descrizione, rif_Visibile, rif_CodContab) VALUES (9901, 'zz Studio', 1, 'CT99'), (9902, 'zz Nascosto', 0, NULL)");
                Esegui(conn, "INSERT INTO opNotai (not_ID, not_Cognome, not_Nome, not_IDRiferimento, not_CodContab) VALUES (9911, 'Rossi', 'Mario', 9901, 'NT11'), (9912, 'Verdi', 'Anna', 9901, NULL)");

                // The riferimento with rif_Visibile 0 is filtered out.
                ArrayList visibili = WKSN_LibFunctions.CtrVisRiferimenti(conn, WKSN_LibFunctions.GetLista_Riferimenti(conn));
                Assert.Contains(visibili.Cast<WKSN_ItemCombo>(), i => i.ID == 9901 && i.Descrizione == "zz Studio");
                Assert.DoesNotContain(visibili.Cast<WKSN_ItemCombo>(), i => i.ID == 9902);

                var tutti = WKSN_LibFunctions.GetLista_RifAssNotai(conn, true, true, true, true).Cast<WKSN_ItemComboEx>().Where(i => i.ID >= 9901 && i.ID <= 9902).ToList();
                // With four true flags, 9901 appears once with IDNotaio 0 and once for each
                // notaio. The hidden 9902 does not appear.
                Assert.Equal(new[] { 0, 9911, 9912 }, tutti.Select(i => i.IDNotaio));
                // A notaio's entry reads "riferimento - cognome nome".
                Assert.Equal("zz Studio - Rossi Mario", tutti[1].Descrizione);
                var soloNotai = WKSN_LibFunctions.GetLista_RifAssNotai(conn, false, true, false).Cast<WKSN_ItemComboEx>().Where(i => i.ID >= 9901 && i.ID <= 9902);
                // The three-argument call with these flags lists only the notai, with no IDNotaio
                // 0 entry.
                Assert.Equal(new[] { 9911, 9912 }, soloNotai.Select(i => i.IDNotaio));

                Assert.Equal("NT11", WKSN_LibFunctions.GetCodiceContab(conn, 9911, 9901));
                // A notaio without a code gets "", not riferimento 9901's CT99.
                Assert.Equal("", WKSN_LibFunctions.GetCodiceContab(conn, 9912, 9901));
                Assert.Equal("CT99", WKSN_LibFunctions.GetCodiceContab(conn, 0, 9901));
                // Notaio 0 takes the riferimento's code, and a NULL code comes back as "".
                Assert.Equal("", WKSN_LibFunctions.GetCodiceContab(conn, 0, 9902));
            }
        }
    }
}
