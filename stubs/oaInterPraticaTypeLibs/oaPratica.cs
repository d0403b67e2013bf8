/*
 * STAND-IN for the type library of the COM server oaPratica (the practice object), which is not here.
 * oaInterPratica names its CPratica only as a parameter and property type; no member is called.
 */
namespace oaPratica
{
    public interface CPratica
    {
    }
}
