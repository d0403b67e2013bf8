/*
 * STAND-IN for the type library of the COM server OADichSuccessione (the dichiarazione di
 * successione), which is not here. oaInterPratica names CDichiarazione and CAllegatiAG only as
 * parameter and property types.
 */
namespace OADichSuccessione
{
    public interface CDichiarazione
    {
    }

    public interface CAllegatiAG
    {
    }
}
