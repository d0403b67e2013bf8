/*
 * STAND-IN for CreaHeader.exe, the older program that 001 CreaHeader_Light launches from
 * {PathMain}\EXE\ with /N to build the headers of the Persone; it can't be had here. setup/setup.sh
 * compiles it into that folder. It does not build headers: it notes each start, with its
 * arguments, in CreaHeader.log beside itself and ends with 0, or with 1 for an argument it
 * doesn't know.
 */
using System;
using System.IO;

class CreaHeader
{
    static int Main(string[] args)
    {
        string argomenti = string.Join(" ", args);
        string log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CreaHeader.log");
        File.AppendAllText(log, DateTime.Now.ToString("dd-MM-yyyy HH:mm:ss") + " CreaHeader " + argomenti + Environment.NewLine);
        Console.WriteLine("CreaHeader (stand-in) " + argomenti);
        return argomenti == "/N" ? 0 : 1;
    }
}
