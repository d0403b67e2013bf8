/*
 * Checks the data-access classes against a real database through an OleDb layer that accepts SQL
 * Server syntax, and also checks the registry and log helpers. Each WKDataTests instance connects,
 * rebuilds tstRighe with three rows (one with a NULL name, one with a NULL value) and drops the
 * table in Dispose, so every test starts from the same three rows.
 */
using System;
using System.IO;
using SqlServerStandIn;
using WKSystem.WKData;
using WKSystem.WKServicesLibrary;
using Xunit;

namespace WKSystem.Tests
{
    /// <summary>The vendor core's data access, through the SQL Server stand-in on the MariaDB that setup/setup.sh prepares.</summary>
    public class WKDataTests : IDisposable
    {
        private readonly WKConnection _conn = new WKConnection(eWKProduct.SuiteNotaro);

        public WKDataTests()
        {
            _conn.Connect();
            Esegui("DROP TABLE IF EXISTS tstRighe");
            Esegui("CREATE TABLE tstRighe (rig_ID INT AUTO_INCREMENT PRIMARY KEY, rig_Nome VARCHAR(50) NULL, rig_Valore INT NULL)");
            Esegui("INSERT INTO tstRighe (rig_Nome, rig_Valore) VALUES ('uno', 1), ('due', NULL), (NULL, 3)");
        }

        private void Esegui(string sql)
        {
            using (var cmd = new OleDbCommand(sql, _conn.OleDbConnection)) cmd.ExecuteNonQuery();
        }

        public void Dispose() { Esegui("DROP TABLE IF EXISTS tstRighe"); _conn.Dispose(); }

        [Fact]
        public void ProdottoPrendeLeSueImpostazioniDalRegistro()
        {
            // The SuiteNotaro connection gets its database, server and user from settings, without
            // any being passed in.
            Assert.Equal("notaro", _conn.DataSource);
            Assert.Equal("127.0.0.1", _conn.Server);
            Assert.Equal("root", _conn.Account.UserName);
            Assert.Equal("cdg", new WKConnection(eWKProduct.CdG).DataSource);
            // Protesti shares the notaro database, while CdG has its own.
            Assert.Equal("notaro", new WKConnection(eWKProduct.Protesti).DataSource);
        }

        [Fact]
        public void TopIsNullECountComeLiScriveSqlServer()
        {
            // Only the third row has rig_Valore 3, and its name is NULL, so ISNULL yields vuoto;
            // the subquery's count comes back boxed as the int 3.
            WKDR dr = _conn.OpenDR("SELECT TOP 1 ISNULL(rig_Nome, 'vuoto') AS Nome, (SELECT COUNT(*) FROM tstRighe) AS Totale FROM [dbo].[tstRighe] WHERE rig_Valore = 3 ORDER BY rig_ID");
            Assert.Equal(1, dr.Count());
            Assert.False(dr.eof());
            Assert.Equal("vuoto", dr.Field("Nome"));
            Assert.IsType<int>(dr.Field("Totale"));
            Assert.Equal(3, dr.Field("Totale"));
        }

        [Fact]
        public void EofDaSoloEConNextVedonoOgniRiga()
        {
            WKDR dr = _conn.OpenDR("SELECT rig_Nome, rig_Valore FROM tstRighe ORDER BY rig_ID");
            // eof() alone advances the reader, so counting the loop's turns gives all 3 rows.
            int righe = 0;
            while (!dr.eof()) righe++;
            Assert.Equal(3, righe);

            dr = _conn.OpenDR("SELECT rig_Nome, rig_Valore FROM tstRighe ORDER BY rig_ID");
            string nomi = "";
            int somma = 0;
            // With Next as well, each row is still seen once. The NULL name prints empty, giving
            // uno;due;;, and the sum 4 = 1 + 3 means the NULL value read as 0.
            while (!dr.eof())
            {
                nomi += dr.Field("rig_Nome") + ";";
                somma += (int)dr.Field("rig_Valore");
                dr.Next();
            }
            Assert.Equal("uno;due;;", nomi);
            Assert.Equal(4, somma);
        }

        [Fact]
        public void StatementSbagliatoDaNull()
        {
            // A failing statement yields null rather than an exception.
            Assert.Null(_conn.OpenDR("SELECT x FROM tabellaInesistente"));
        }

        [Fact]
        public void InsUpdateInserisceAZeroPoiAggiornaLaChiave()
        {
            var writer = new WKInsUpdate(_conn) { Table = "tstRighe" };
            // Key value 0 makes InsUpdate insert a new row; the new id is read back as
            // MAX(rig_ID).
            writer.AddKey("rig_ID", 0);
            writer.SetField("rig_Nome", "quattro");
            writer.SetField("rig_Valore", 4);
            Assert.True(writer.InsUpdate(0));
            int id = (int)_conn.OpenDR("SELECT MAX(rig_ID) AS Id FROM tstRighe").Field("Id");

            _conn.BeginDataReaderTransaction();
            writer = new WKInsUpdate(_conn) { Table = "tstRighe" };
            // With the real id, the same call updates that row and sets only rig_Valore, so
            // rig_Nome stays quattro and the count is 4.
            writer.AddKey("rig_ID", id);
            writer.SetField("rig_Valore", 40);
            Assert.True(writer.InsUpdate(id));
            _conn.CommitDataReaderTransaction();

            WKDR dr = _conn.OpenDR("SELECT rig_Nome, rig_Valore FROM tstRighe WHERE rig_ID = " + id);
            Assert.Equal("quattro", dr.Field("rig_Nome"));
            Assert.Equal(40, dr.Field("rig_Valore"));
            Assert.Equal(4, _conn.OpenDR("SELECT COUNT(*) AS N FROM tstRighe").Field("N"));
        }

        [Fact]
        public void TransazioneNonConfermataSiAnnulla()
        {
            _conn.BeginDataReaderTransaction();
            var writer = new WKInsUpdate(_conn) { Table = "tstRighe" };
            writer.SetField("rig_Nome", "annullata");
            Assert.True(writer.InsUpdate(0));
            // Closing without CommitDataReaderTransaction rolls back the insert, leaving the 3
            // starting rows.
            _conn.CloseDataReaderTransaction();
            Assert.Equal(3, _conn.OpenDR("SELECT COUNT(*) AS N FROM tstRighe").Field("N"));
        }

        [Fact]
        public void ConnessioneAServerSbagliatoLancia()
        {
            // An unknown database makes Connect throw.
            var conn = new WKConnection { Server = "127.0.0.1", DataSource = "databaseInesistente", AutomaticStringConnection = true };
            conn.Account.UserName = "root";
            Assert.ThrowsAny<Exception>(() => conn.Connect());
        }
    }

    public class WKServicesLibraryTests
    {
        private const string Chiave = "HKEY_CURRENT_USER\\SOFTWARE\\PelsaFen\\TestWKRegistry";

        [Fact]
        public void RegistroCreaLeggeVerificaEScrive()
        {
            // A missing key reads as an empty string.
            Assert.Equal("", WKRegistry.GetKeyValue(Chiave, "Valore"));
            Assert.True(WKRegistry.CreateKeyValue(Chiave + "\\Figlia", "Valore", "uno"));
            // Key and value names match regardless of letter case.
            Assert.True(WKRegistry.ExistKey(Chiave, "figlia"));
            Assert.True(WKRegistry.ExistKeyValue(Chiave + "\\Figlia", "VALORE"));
            WKRegistry.SetKeyValue(Chiave + "\\Figlia", "Valore", "due");
            Assert.Equal("due", WKRegistry.GetKeyValue(Chiave + "\\Figlia", "Valore"));
            // The test's key tree is removed at the end.
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("SOFTWARE\\PelsaFen\\TestWKRegistry");
        }

        [Fact]
        public void LogSuPercorsoNonScrivibileNonLancia()
        {
            // An unwritable path must not throw.
            WKLogService.WriteLog("/proc/non/scrivibile/log.txt", "Test", "riga");
            string cartella = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString());
            Directory.CreateDirectory(cartella);
            WKLogService.WriteLog(cartella, "Test", "riga", true);
            // Given a folder, the log goes into a file named NomeFileLog inside it, with a line
            // holding the source in brackets followed by the text.
            Assert.Contains("[Test] riga", File.ReadAllText(Path.Combine(cartella, WKLogService.NomeFileLog)));
        }
    }
}
