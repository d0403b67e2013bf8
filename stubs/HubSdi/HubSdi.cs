/*
 * Stand-in for the electronic-invoice hub (solutiondoc_hub.asmx) that 006's WKI.FATTELE.Namirial client
 * calls: a small SOAP 1.1 server on HttpListener answering SendInvoice, CheckInvoiceElaborationStatus and
 * CheckConservationStatus as the client's data contracts write and read them (namespace urn:solutiondoc_hub).
 * A request whose credentials (CodiceCliente, PasswordServizi) are empty is answered Ko, with its message in Log.
 * SendInvoice takes the zipped invoice, gives it the next SDI id and keeps it in the folder as <id>.zip with
 * <id>.txt (client, addresses, state: SdIRicevuto at first). The check operations answer the kept state.
 * What the SDI later says of an invoice reaches the hub as a notification: POST /notifica/<id> with lines
 * Stato=<StatoElaborazione>, and optionally Codice=, Descrizione=, Messaggio=, StatoConservazione=.
 * Start: HubSdi.exe <port> <folder>.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Net;
using System.Security;
using System.Text;
using System.Threading;
using System.Xml;

namespace HubSdi
{
    public class Hub
    {
        const string Ns = "urn:solutiondoc_hub";
        readonly HttpListener _listener = new HttpListener();
        readonly string _cartella;
        readonly object _blocco = new object();

        public Hub(int porta, string cartella)
        {
            _cartella = cartella;
            Directory.CreateDirectory(cartella);
            _listener.Prefixes.Add("http://127.0.0.1:" + porta + "/");
        }

        public static void Main(string[] args)
        {
            int porta = args.Length > 0 ? int.Parse(args[0]) : 8089;
            string cartella = args.Length > 1 ? args[1] : Path.Combine(Path.GetTempPath(), "HubSdi");
            var hub = new Hub(porta, cartella);
            hub.Start();
            Console.WriteLine("HubSdi: http://127.0.0.1:" + porta + "/, fatture in " + cartella);
            Thread.Sleep(Timeout.Infinite);
        }

        public void Start()
        {
            _listener.Start();
            new Thread(() =>
            {
                while (_listener.IsListening)
                {
                    HttpListenerContext ctx;
                    try { ctx = _listener.GetContext(); } catch { return; }
                    try { Rispondi(ctx); } catch (Exception ex) { Console.Error.WriteLine(ex); ctx.Response.StatusCode = 500; }
                    ctx.Response.Close();
                }
            }) { IsBackground = true }.Start();
        }

        public void Stop() { _listener.Stop(); _listener.Close(); }

        void Rispondi(HttpListenerContext ctx)
        {
            string corpo;
            using (var r = new StreamReader(ctx.Request.InputStream, Encoding.UTF8)) corpo = r.ReadToEnd();
            string percorso = ctx.Request.Url.AbsolutePath;
            if (percorso.StartsWith("/notifica/"))
            {
                long id = long.Parse(percorso.Substring("/notifica/".Length));
                lock (_blocco)
                {
                    var dati = Leggi(id);
                    if (dati == null) { ctx.Response.StatusCode = 404; return; }
                    foreach (var riga in corpo.Split('\n').Select(l => l.Trim()).Where(l => l.Contains("=")))
                        dati[riga.Substring(0, riga.IndexOf('='))] = riga.Substring(riga.IndexOf('=') + 1);
                    dati["DataEsito"] = DateTime.Now.ToString("s");
                    Scrivi(id, dati);
                }
                return;
            }
            var doc = new XmlDocument();
            doc.LoadXml(corpo);
            var ns = new XmlNamespaceManager(doc.NameTable);
            ns.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/");
            ns.AddNamespace("h", Ns);
            XmlElement richiesta = (XmlElement)doc.SelectSingleNode("/s:Envelope/s:Body/*", ns);
            XmlElement input = (XmlElement)richiesta.SelectSingleNode("h:input", ns);
            string cliente = Testo(input, "h:Cliente/h:CodiceCliente", ns);

            string risultato;
            if (cliente == "" || Testo(input, "h:Cliente/h:PasswordServizi", ns) == "")
                risultato = Esito(null, "Credenziali mancanti: CodiceCliente e PasswordServizi sono obbligatori.");
            else if (richiesta.LocalName == "SendInvoice")
                risultato = Invio(input, ns, cliente);
            else
            {
                long id = long.Parse(Testo(input, "h:IdSdi", ns));
                Dictionary<string, string> dati;
                lock (_blocco) dati = Leggi(id);
                if (dati == null || dati["Cliente"] != cliente)
                    risultato = Esito(null, "Nessuna fattura del cliente con IdSdi " + id + ".");
                else if (richiesta.LocalName == "CheckInvoiceElaborationStatus")
                    risultato = Esito(Elemento("Codice", dati, "Codice") + Elemento("DataEsito", dati, "DataEsito") +
                                      Elemento("Descrizione", dati, "Descrizione") + Elemento("Messaggio", dati, "Messaggio") +
                                      Elemento("StatoElaborazione", dati, "Stato"), null);
                else if (richiesta.LocalName == "CheckConservationStatus")
                    risultato = Esito(Elemento("StatoConservazione", dati, "StatoConservazione"), null);
                else { ctx.Response.StatusCode = 400; return; }
            }

            string nome = richiesta.LocalName;
            string xml = "<s:Envelope xmlns:s=\"http://schemas.xmlsoap.org/soap/envelope/\"><s:Body>" +
                         "<" + nome + "Response xmlns=\"" + Ns + "\"><" + nome + "Result>" + risultato +
                         "</" + nome + "Result></" + nome + "Response></s:Body></s:Envelope>";
            byte[] bytes = Encoding.UTF8.GetBytes(xml);
            ctx.Response.ContentType = "text/xml; charset=utf-8";
            ctx.Response.ContentLength64 = bytes.Length;
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
        }

        string Invio(XmlElement input, XmlNamespaceManager ns, string cliente)
        {
            byte[] zip = Convert.FromBase64String(Testo(input, "h:XmlCompressoFattura", ns));
            string nomeFattura;
            try
            {
                using (var archivio = new ZipArchive(new MemoryStream(zip)))
                    nomeFattura = archivio.Entries.First().FullName;
            }
            catch (Exception) { return Esito(null, "La fattura inviata non è un archivio zip con il file della fattura."); }
            var mail = input.SelectNodes("h:MailInvioFattura/*", ns).Cast<XmlNode>().Select(n => n.InnerText);
            long id;
            lock (_blocco)
            {
                id = Directory.GetFiles(_cartella, "*.txt").Select(f => long.Parse(Path.GetFileNameWithoutExtension(f))).DefaultIfEmpty(0).Max() + 1;
                File.WriteAllBytes(Path.Combine(_cartella, id + ".zip"), zip);
                Scrivi(id, new Dictionary<string, string> {
                    { "Cliente", cliente }, { "Fattura", nomeFattura }, { "Firmata", Testo(input, "h:XmlFatturaGiaFirmato", ns) },
                    { "Mail", string.Join(";", mail) }, { "Stato", "SdIRicevuto" }, { "DataEsito", DateTime.Now.ToString("s") },
                    { "StatoConservazione", "Nessuno" } });
            }
            return Esito("<IdSdi>" + id + "</IdSdi>", null);
        }

        // Log and ResponseStatus (the base class's members) come first, then the operation's in name order.
        static string Esito(string dati, string errore)
        {
            return "<Log xmlns:i=\"http://www.w3.org/2001/XMLSchema-instance\"><Errors>" +
                   (errore == null ? "" : "<Message>" + SecurityElement.Escape(errore) + "</Message>") +
                   "</Errors><Messages xmlns:a=\"http://schemas.microsoft.com/2003/10/Serialization/Arrays\"/></Log>" +
                   "<ResponseStatus><Result>" + (errore == null ? "Ok" : "Ko") + "</Result></ResponseStatus>" + dati;
        }

        static string Elemento(string nome, Dictionary<string, string> dati, string chiave)
        {
            string valore;
            return dati.TryGetValue(chiave, out valore) && valore != "" ? "<" + nome + ">" + SecurityElement.Escape(valore) + "</" + nome + ">" : "";
        }

        static string Testo(XmlElement e, string xpath, XmlNamespaceManager ns)
        {
            XmlNode n = e == null ? null : e.SelectSingleNode(xpath, ns);
            return n == null ? "" : n.InnerText;
        }

        Dictionary<string, string> Leggi(long id)
        {
            string file = Path.Combine(_cartella, id + ".txt");
            if (!File.Exists(file)) return null;
            return File.ReadAllLines(file).Where(l => l.Contains("="))
                       .ToDictionary(l => l.Substring(0, l.IndexOf('=')), l => l.Substring(l.IndexOf('=') + 1));
        }

        void Scrivi(long id, Dictionary<string, string> dati)
        {
            File.WriteAllLines(Path.Combine(_cartella, id + ".txt"), dati.Select(d => d.Key + "=" + d.Value));
        }
    }
}
