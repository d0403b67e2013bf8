using System.Collections;
using System.Collections.Generic;
using System.Collections.Specialized;

namespace SuiteNotaro.WKContabilizzazione
{
    /// <summary>
    /// Una voce di un riepilogo contabile valorizzata su un periodo: il totale, la sua percentuale sul
    /// totale del riepilogo e gli importi dei mesi da gennaio a dicembre.
    /// </summary>
    public class WKCRiepilogo
    {
        private readonly List<double> _listaImportiMese = new List<double>(new double[12]);

        public string Codice { get; set; } = "";
        public double Valore { get; set; }
        public double Percentuale { get; set; }

        public List<double> ListaImportiMese
        {
            get { return _listaImportiMese; }
        }
    }

    /// <summary>Le voci di un riepilogo valorizzato, per codice; foreach le da' nell'ordine del riepilogo.</summary>
    public class WKCRipilogoCollection : NameObjectCollectionBase
    {
        public void Add(WKCRiepilogo voce)
        {
            BaseAdd(voce.Codice, voce);
        }

        public WKCRiepilogo this[string codice]
        {
            get { return (WKCRiepilogo)BaseGet(codice); }
        }

        public override IEnumerator GetEnumerator()
        {
            return BaseGetAllValues().GetEnumerator();
        }
    }
}
