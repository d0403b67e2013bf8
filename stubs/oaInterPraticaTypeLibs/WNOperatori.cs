/*
 * STAND-IN for the type library of the COM server WNOperatori (the notaries and the operators),
 * which is not here. oaInterPratica names CGestNotai and clsOperatori only as parameter types.
 */
namespace WNOperatori
{
    public interface CGestNotai
    {
    }

    public interface clsOperatori
    {
    }
}
