/*
 * Holds a case document's fields as plain settable properties, with an extended form that adds
 * typology, shortcut path, size, type and signing fields. The extended form can be built empty or
 * seeded from a base instance, which copies each base field one by one.
 */
using System;

namespace CreaHeader_Light.Models
{
    public class DocumentoModel
    {
        public int doc_ID { get; set; }

        public DateTime doc_CreationDate { get; set; }

        public string doc_Description { get; set; }

        public Guid doc_InstanceGUID { get; set; }

        public DateTime doc_LastChangeDate { get; set; }

        public string doc_Name { get; set; }

        public string doc_Path { get; set; }

        public Guid oasreGUID { get; set; }


    }
    public class DocumentoExtModel : DocumentoModel
    {
        #region ctor
        /// <summary>
        /// A public parameterless constructor is needed for Activator.CreateInstance&lt;T&gt; in
        /// MapToObject whenever this type is mapped from a reader.
        /// </summary>
        public DocumentoExtModel()
        {

        }

        /// <summary>
        /// Copies all eight base properties. A property later added to DocumentoModel stays at its
        /// default here unless it is also copied.
        /// </summary>
        public DocumentoExtModel(DocumentoModel doc)
        {
            doc_ID = doc.doc_ID;
            doc_CreationDate = doc.doc_CreationDate;
            doc_Description = doc.doc_Description;
            doc_InstanceGUID = doc.doc_InstanceGUID;
            doc_LastChangeDate = doc.doc_LastChangeDate;
            doc_Name = doc.doc_Name;
            doc_Path = doc.doc_Path;
            oasreGUID = doc.oasreGUID;
        }
        #endregion

        public byte FLAG { get; set; }

        public int doc_IDTypology { get; set; }

        public string doc_ShortcutFilePath { get; set; }

        public Int64 doc_Size { get; set; } // Int64 =Long

        public int doc_Type { get; set; } // Flag che individua il tipo documento (1 per doc normale, 2 per file da caricare come tracciatura)

        public byte doc_Signed { get; set; } // Indica se il documento che si sta scaricando è firmato (1) oppure no (0)

        public int doc_IDSignedFile { get; set; } // L'Indice dell'allegato originale al quale è stato apportato un allegato firmato
    }
}
