/*
 * STAND-IN for the type library of the COM server OAado (the database access of the COM servers),
 * which is not here. oaInterPratica names clsDB and clsDBrs only as parameter types.
 */
namespace OAado
{
    public interface clsDB
    {
    }

    public interface clsDBrs
    {
    }
}
