/*
 * STAND-IN for the type library of the COM server WNPersone (the persons of the studio), which is
 * not here. oaInterPratica names clsPersone only as a parameter and property type.
 */
namespace WNPersone
{
    public interface clsPersone
    {
    }
}
