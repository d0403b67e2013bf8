/*
 * Holds the ABACO options as one object that owns a typed collection of summaries. Each summary
 * names an association and a notary. Callers add and read entries through the single collection
 * instance created with the options.
 */
using System.Collections;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>Le opzioni ABACO del calcolo dei costi: i riepiloghi contabili da valorizzare.</summary>
    public class WKCDAOpzioniABACO
    {
        /// <summary>
        /// The field is readonly and set at creation, so Riepiloghi is never null and always
        /// returns the same instance.
        /// </summary>
        private readonly WKCDARiepiloghiOpzioniABACOCollection _riepiloghi = new WKCDARiepiloghiOpzioniABACOCollection();

        public WKCDARiepiloghiOpzioniABACOCollection Riepiloghi
        {
            get { return _riepiloghi; }
        }
    }

    public class WKCDARiepiloghiOpzioniABACOCollection : CollectionBase
    {
        public int Add(WKCDARiepiloghiOpzioniABACO item)
        {
            // Returns the zero-based position of the new entry.
            return List.Add(item);
        }

        public WKCDARiepiloghiOpzioniABACO this[int index]
        {
            // Casts the stored item back to the summary type. An index outside 0..Count-1 throws.
            get { return (WKCDARiepiloghiOpzioniABACO)List[index]; }
        }
    }

    /// <summary>Il riepilogo contabile (RIEPILOGO_&lt;riferimento&gt;_&lt;notaio&gt;) di un riferimento e notaio.</summary>
    public class WKCDARiepiloghiOpzioniABACO
    {
        public WKCDARiepiloghiOpzioniABACO(string descrizione, string riepilogo, int idAssociazione, int idNotaio)
        {
            Descrizione = descrizione;
            // A null summary name becomes "", so Riepilogo starts non-null.
            Riepilogo = riepilogo ?? "";
            // ID and IDAssociazione both start as idAssociazione and only differ if one is set
            // later.
            ID = idAssociazione;
            IDAssociazione = idAssociazione;
            IDNotaio = idNotaio;
        }

        public int ID { get; set; }
        public string Descrizione { get; set; }
        public string Riepilogo { get; set; }
        public int IDAssociazione { get; set; }
        public int IDNotaio { get; set; }
    }
}
