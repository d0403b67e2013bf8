/*
 * STAND-IN for the type library OADaImplementare (interfaces the COM servers implement), which is
 * not here. oaInterPratica names IPratica only as a parameter type.
 */
namespace OADaImplementare
{
    public interface IPratica
    {
    }
}
