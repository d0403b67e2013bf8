/*
 * Turns a mail file into plain text, one item per line: sender, recipients, subject, then body. A
 * name ending in .msg, in any letter case, is read as an Outlook message, and every other name is
 * loaded as a MIME message.
 */
using System;
using System.IO;
using System.Text;

namespace WKSystem.WKAdapters
{
    /// <summary>The text of a mail (.eml, .msg, through MsgReader): sender, recipients, subject and body.</summary>
    public class WKMailAdapter : IDisposable
    {
        public string GetRawText(WKAdapterProperties props)
        {
            StringBuilder sb = new StringBuilder();
            if (Path.GetExtension(props.Name).Equals(".msg", StringComparison.OrdinalIgnoreCase))
            {
                using (MsgReader.Outlook.Storage.Message msg = new MsgReader.Outlook.Storage.Message(props.FullName))
                {
                    // With no sender an empty line is still written, which keeps the recipients on
                    // the second line.
                    sb.AppendLine(msg.Sender != null ? msg.Sender.DisplayName + " " + msg.Sender.Email : "");
                    sb.AppendLine(msg.GetEmailRecipients(MsgReader.Outlook.RecipientType.To, false, false));
                    sb.AppendLine(msg.Subject);
                    // With no plain body, the HTML body is used without its markup, and
                    // TestoDaHtml treats a null as "".
                    sb.AppendLine(msg.BodyText ?? WKAdapterProperties.TestoDaHtml(msg.BodyHtml));
                }
                return sb.ToString();
            }
            MsgReader.Mime.Message mail = MsgReader.Mime.Message.Load(new FileInfo(props.FullName));
            if (mail.Headers.From != null) sb.AppendLine(mail.Headers.From.ToString());
            // Each To recipient gets a line of its own, while a missing From writes no line at
            // all.
            foreach (var destinatario in mail.Headers.To) sb.AppendLine(destinatario.ToString());
            sb.AppendLine(mail.Headers.Subject);
            if (mail.TextBody != null)
                sb.AppendLine(mail.TextBody.GetBodyAsText());
            else if (mail.HtmlBody != null)
                sb.AppendLine(WKAdapterProperties.TestoDaHtml(mail.HtmlBody.GetBodyAsText()));
            return sb.ToString();
        }

        public void Dispose()
        {
        }
    }
}
