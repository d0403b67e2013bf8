/*
 * Reads per-product settings from the Windows registry, under a key built from SubPath or
 * SubPathSQL and the product name. GetDBValues first asks GetRoot whether the SQL subkey in
 * HKEY_LOCAL_MACHINE carries the value name that redirects to HKEY_CURRENT_USER, then reads four
 * values from the chosen root. The PathPratiche and PathMain reads always use HKEY_LOCAL_MACHINE.
 * Every read goes through GetValue, which turns a missing key or value into an empty string.
 */
using CreaHeader_Light.Models;
using System;
using System.Linq;
using Serilog;
using Serilog.Core;
using Microsoft.Win32;

namespace CreaHeader_Light.Tools
{
    public class RegistryManager
    {
        protected static string SubPath = @"SOFTWARE\\PelsaFen\\{0}";
        protected static string SubPathSQL = @"SOFTWARE\\PelsaFen\\{0}\\SQL";

        /// <summary>
        /// Ritorna il value, indicato in valueName, della subkey del root selezionato.
        /// </summary>
        /// <param name="root"></param>
        /// <param name="subKey"></param>
        /// <param name="valueName"></param>
        /// <returns>SE la chiave non esiste o il valore è null, ritorna una stringa vuota. Altrimenti la stringa della chiave richiesta.</returns>
        public static string GetValue(RegKeyRoot root, string subKey, string valueName)
        {
            string result = String.Empty;
            // Registry.GetValue needs a full key name that starts with a root such as
            // HKEY_LOCAL_MACHINE; the enum name supplies the root, and the subkey follows after a
            // backslash.
            string fullPath = root.ToString() + "\\" + subKey;


            Serilog.Log.Information("GetValue: getting from registry key=" + fullPath);
            try
            {
                // Returns null when the key is missing and, through the null default, also when
                // the value is missing, so both cases end as an empty string. A non-string value
                // such as a DWORD makes the cast below throw InvalidCastException.
                var valore = Registry.GetValue(fullPath, valueName, null);
                if (valore != null)
                {
                    result = (String)valore;
                }
                else
                {
                    Serilog.Log.Information("GetValue: value=" + valueName + " IS NULL");
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return result;
        }

        public static RegistryDBModel GetDBValues(string nomeProdotto)
        {
            string subPath = string.Format(SubPathSQL, nomeProdotto);
            RegKeyRoot keyRoot = GetRoot(nomeProdotto);

            // Username is read from the WSID value. An empty Username, if passed on to DBManager,
            // selects the trusted-connection form.
            return new RegistryDBModel()
            {
                Password = GetValue(keyRoot, subPath, "PWD"),
                Username = GetValue(keyRoot, subPath, "WSID"),
                Database = GetValue(keyRoot, subPath, "DATABASE"),
                Server = GetValue(keyRoot, subPath, "SERVER"),
            };
        }

        public static RegistryFileSystemModel GetFileSystemValues(string nomeProdotto)
        {
            string subPath = string.Format(SubPath, nomeProdotto);
            // NB: Key GoToHKCU, e' in CURRENT_USER e quindi si torna un default in HKEY_LOCAL_MACHINE!!!
            RegKeyRoot keyRoot = RegKeyRoot.HKEY_LOCAL_MACHINE;


            return new RegistryFileSystemModel()
            {
                PathPratiche = GetValue(keyRoot, subPath, "PathPratiche"),
            };
        }

        public static RegistryOldCreaHeaderModel GetOldCreaHeaderValues(string nomeProdotto)
        {
            string subPath = string.Format(SubPath, nomeProdotto);
            // NB: Key GoToHKCU, e' in CURRENT_USER e quindi si torna un default in HKEY_LOCAL_MACHINE!!!
            RegKeyRoot keyRoot = RegKeyRoot.HKEY_LOCAL_MACHINE;


            return new RegistryOldCreaHeaderModel()
            {
                PathMain = GetValue(keyRoot, subPath, "PathMain"),
            };
        }

        protected static RegKeyRoot GetRoot(string nomeProdotto)
        {
            RegKeyRoot keyRoot = RegKeyRoot.HKEY_LOCAL_MACHINE;
            string keyPath= string.Format(SubPathSQL, nomeProdotto) ?? "";

            // If this value name exists under the SQL subkey in HKEY_LOCAL_MACHINE, GetDBValues
            // reads all four values from HKEY_CURRENT_USER instead.
            if (IsExistKey(keyRoot, keyPath, "***GoToHKCU"))
            {
                keyRoot = RegKeyRoot.HKEY_CURRENT_USER;
            }
            return keyRoot;
        }

        public static bool IsExistKey(RegKeyRoot keyRoot, string subKey, string valueName)
        {
            var result = false;
            RegistryKey registry;
            switch (keyRoot)
            {
                case RegKeyRoot.HKEY_CURRENT_USER:
                    // OpenSubKey with a single argument opens the key read-only and returns null
                    // for a missing subkey, which leaves the result false.
                    registry = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(subKey ?? "");
                    break;

                case RegKeyRoot.HKEY_LOCAL_MACHINE:
                    registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(subKey ?? "");
                    break;

                default:
                    // Only the two roots above are handled; any other enum value throws.
                    throw new Exception(string.Format("RegistryManager.IsExistKey for KeyRoot={0} not implemented!", keyRoot));
            }


            // List.Contains compares value names exactly and case-sensitively.
            if (registry != null)
                result = registry.GetValueNames().ToList().Contains(valueName);

            Serilog.Log.Information(string.Format("IsExistKey={0}: {1} - {2} - {3}", result, keyRoot, subKey, valueName));
            return result;
        }
    }
}
