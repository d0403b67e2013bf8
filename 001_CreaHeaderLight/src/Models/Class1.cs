/*
 * Writes one fixed message at Information, Warning, Error and Fatal level through Serilog's static
 * Log.
 */
using Serilog;

namespace CreaHeader_Light.Models
{
    public class Class1
    {
        public void TestWriteInLog()
        {
            Log.Information("OK Information");
            Log.Warning("OK Warning");
            Log.Error("OK Error");
            Log.Fatal("OK Fatal");
        }
    }
}
