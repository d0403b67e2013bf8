namespace WKSN_Library
{
    /// <summary>An item of the suite's combo lists: an ID and its description.</summary>
    public class WKSN_ItemCombo
    {
        public WKSN_ItemCombo(int id, string descrizione)
        {
            ID = id;
            Descrizione = descrizione;
        }

        public int ID { get; set; }
        public string Descrizione { get; set; } = "";
    }

    /// <summary>A riferimento (ID) with one of its notai (IDNotaio, 0 for the riferimento as a whole).</summary>
    public class WKSN_ItemComboEx : WKSN_ItemCombo
    {
        public WKSN_ItemComboEx(int id, string descrizione, int idNotaio) : base(id, descrizione)
        {
            IDNotaio = idNotaio;
        }

        public int IDNotaio { get; set; }
    }

    /// <summary>An item with a code beside its ID and description (e.g. a sede).</summary>
    public class WKSN_ItemComboDescr
    {
        public WKSN_ItemComboDescr() { }

        public WKSN_ItemComboDescr(string descrizione, string codice, int id)
        {
            Descrizione = descrizione;
            Codice = codice;
            ID = id;
        }

        public int ID { get; set; }
        public string Codice { get; set; } = "";
        public string Descrizione { get; set; } = "";
    }
}
