using System;
using System.IO;

namespace WKSystem.WKAdapters
{
    /// <summary>The text of an RTF document (.rtf, .oadx): RtfPipe renders it, the markup is dropped.</summary>
    public class WKRTFAdapter : IDisposable
    {
        public WKAdapterProperties Properties { get; } = new WKAdapterProperties();

        public string GetRawText()
        {
            string rtf = File.ReadAllText(Properties.FullName, System.Text.Encoding.Default);
            return WKAdapterProperties.TestoDaHtml(RtfPipe.Rtf.ToHtml(rtf));
        }

        public void Dispose()
        {
        }
    }
}
