/*
 * STAND-IN for the Windows Script Host's COM server (IWshRuntimeLibrary.WshShell), which can't be
 * had here. Only what the suite calls: CreateShortcut(path) gives the shortcut of that .lnk file,
 * whose TargetPath the vendor core's WKShell reads from the file itself (MS-SHLLINK), as the shell
 * does. It is compiled into the program that uses it, beside that program's own IWshShortcut
 * declaration.
 */
using System.IO;
using WKSystem.WKServicesLibrary;

namespace IWshRuntimeLibrary
{
    public class WshShell
    {
        public object CreateShortcut(string PathLink)
        {
            var shortcut = new WshShortcut(PathLink);
            if (File.Exists(PathLink))
            {
                shortcut.TargetPath = new WKShell().GetFileNameFromShortcut(PathLink);
            }
            return shortcut;
        }
    }

    public class WshShortcut : IWshShortcut
    {
        public WshShortcut(string fullName)
        {
            FullName = fullName;
            TargetPath = "";
        }

        public string FullName { get; private set; }

        public string TargetPath { get; set; }
    }
}
