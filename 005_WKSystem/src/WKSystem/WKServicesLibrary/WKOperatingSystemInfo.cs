using System;

namespace WKSystem.WKServicesLibrary
{
    public static class WKOperatingSystemInfo
    {
        /// <summary>True on a 64-bit Windows, the one whose 32-bit programs live in SysWOW64.</summary>
        public static bool Is64Bit()
        {
            return Environment.OSVersion.Platform == PlatformID.Win32NT && Environment.Is64BitOperatingSystem;
        }
    }
}
