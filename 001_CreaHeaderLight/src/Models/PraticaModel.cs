/*
 * Carries a case folder's name, GUID, contact, notary directory and id, and case-type directory as
 * plain settable properties.
 */
using System;

namespace CreaHeader_Light.Models
{
    public class PraticaModel
    {
        public string Nome { get; set; }

        public Guid GUIDPrat { get; set; }

        public string ISContatto { get; set; }

        public string DirNotaio { get; set; }

        public int NotaioId { get; set; }

        public string DirTipoPratica { get; set; }
    }

}
