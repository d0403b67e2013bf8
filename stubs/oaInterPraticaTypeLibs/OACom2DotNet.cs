/*
 * STAND-IN for the type library of the COM server OACom2DotNet (the messages the COM servers send
 * to .NET), which is not here. oaInterPratica passes CEventi only as the argument of the event
 * snSendMessage.
 */
namespace OACom2DotNet
{
    public interface CEventi
    {
    }
}
