using System;
using System.IO;
using System.Reflection;

namespace WKSystem.WKServicesLibrary
{
    public static class WKSharedTools
    {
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
