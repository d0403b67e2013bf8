/*
 * STAND-IN for the type library of the COM server WKSNIspezioneIpotecaria (the mortgage register
 * inspections), which is not here. oaInterPratica names IspezioneIpotecaria only as a parameter type.
 */
namespace WKSNIspezioneIpotecaria
{
    public interface IspezioneIpotecaria
    {
    }
}
