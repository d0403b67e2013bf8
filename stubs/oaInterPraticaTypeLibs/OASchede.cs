/*
 * STAND-IN for the type library of the COM server OASchede (the additional fields of the records),
 * which is not here. oaInterPratica passes schContesti by reference without MarshalAs: an enum,
 * whose values are the server's and are not named by any file here.
 */
namespace OASchede
{
    public enum schContesti
    {
    }
}
