using System;
using System.IO;
using System.Reflection;
using SqlServerStandIn;
using WKSN_Library;
using WKSystem.WKData;

namespace TorreTo.Tests
{
    /// <summary>What the test classes share: a connection to one of the suite's databases and a statement run on it, TorreTo's start and its CDG log.</summary>
    internal static class Comune
    {
        /// <summary>{PathMain}\CDG\Logs\{user}_CDG.log, where TorreTo's jobs write.</summary>
        public static string LogCdg
        {
            get { return Path.Combine(WKSN_Reg.sn_PathMain, "CDG", "Logs", Environment.UserName + "_CDG.log"); }
        }

        public static WKConnection Apri(eWKProduct prodotto)
        {
            var conn = new WKConnection(prodotto);
            conn.Connect();
            return conn;
        }

        /// <summary>sql with its '?' given valori in order.</summary>
        public static void Esegui(WKConnection conn, string sql, params object[] valori)
        {
            using (var cmd = new OleDbCommand(sql, conn.OleDbConnection))
            {
                foreach (object v in valori) cmd.Parameters.AddWithValue("?", v);
                cmd.ExecuteNonQuery();
            }
        }

        /// <summary>TorreTo's Main with args, as its command line starts it.</summary>
        public static void Avvia(params string[] args)
        {
            typeof(frmDettaglioPricing).Assembly.GetType("TorreTo.Program")
                .GetMethod("Main", BindingFlags.Static | BindingFlags.NonPublic).Invoke(null, new object[] { args });
        }
    }
}
