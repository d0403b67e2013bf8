using System;
using System.IO;
using System.Reflection;

namespace WKSystem.WKServicesLibrary
{
    public enum RegistryArea { LocalMachine, CurrentUser }

    public static class WKSharedTools
    {
        /// <summary>The value valueName of key, a full "HKEY_...\..." path or one under area; "" when missing.</summary>
        public static string RegistryKeyRead(RegistryArea area, string key, string valueName)
        {
            if (!key.StartsWith("HKEY_", StringComparison.OrdinalIgnoreCase))
                key = (area == RegistryArea.LocalMachine ? "HKEY_LOCAL_MACHINE\\" : "HKEY_CURRENT_USER\\") + key;
            return WKRegistry.GetKeyValue(key, valueName);
        }

        /// <summary>
        /// Builds the object that "Assembly;Namespace.Type" names, with its parameterless constructor.
        /// The assembly is looked for beside the application, then by name; null when it can't be had.
        /// </summary>
        public static object CreateInstanceObject(string assemblyAndType)
        {
            try
            {
                string[] parti = assemblyAndType.Split(';');
                if (parti.Length != 2) return null;
                string nomeAssembly = parti[0].Trim();
                string percorso = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nomeAssembly + ".dll");
                Assembly assembly = File.Exists(percorso) ? Assembly.LoadFrom(percorso) : Assembly.Load(nomeAssembly);
                Type tipo = assembly.GetType(parti[1].Trim(), true);
                return Activator.CreateInstance(tipo);
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("WKSharedTools->CreateInstanceObject", assemblyAndType + ": " + ex.Message);
                return null;
            }
        }
    }
}
