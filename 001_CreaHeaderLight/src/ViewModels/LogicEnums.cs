/*
 * Lists document typologies numbered from 0, starting with NESSUNO, and file statuses with
 * explicit values from -1 (Nothing) to 3 (InError).
 */
namespace CreaHeader_Light.ViewModels
{
    internal enum DocTypologies
    {
        NESSUNO,
        ATTO,
        ALTRO_DOC,
        IMMAGINE,
        VISURA,
        DOC_IDENTIF,
        EMAIL,
        RICEVUTE,
        ALLEGATI_EMAIL,
        PARCELLA,
        PLANIMETRIE,
        MAPPE,
        ANTIRICICLAGGIO,
        DOCUMENTI_PEC,
        AVVISO_ASTA,
        VERBALE_ASTA
    }

    internal enum StatusFile
    {
        Nothing = -1,
        ToInsert = 0,
        ToUpdate = 1,
        ToDelete = 2,
        InError = 3
    }
}
