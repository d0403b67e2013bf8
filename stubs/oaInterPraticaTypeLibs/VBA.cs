/*
 * STAND-IN for the Visual Basic for Applications type library (VBA), which is not here.
 * oaInterPratica names its Collection only as a parameter type.
 */
namespace VBA
{
    public interface Collection
    {
    }
}
