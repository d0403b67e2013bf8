using System.Drawing;

namespace TorreTo.Properties
{
    /// <summary>The program's images, embedded beside its code.</summary>
    internal static class Resources
    {
        /// <summary>The header icon of the update forms (a plain placeholder image).</summary>
        internal static Bitmap positive_dynamic
        {
            get { return new Bitmap(typeof(Resources).Assembly.GetManifestResourceStream("TorreTo.Properties.positive_dynamic.png")); }
        }
    }
}
