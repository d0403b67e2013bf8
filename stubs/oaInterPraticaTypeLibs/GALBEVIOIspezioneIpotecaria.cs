/*
 * STAND-IN for the type library of the COM server GALBEVIOIspezioneIpotecaria (the mortgage register
 * inspections, older server), which is not here. oaInterPratica names IspezioneIpotecaria only as a
 * parameter type.
 */
namespace GALBEVIOIspezioneIpotecaria
{
    public interface IspezioneIpotecaria
    {
    }
}
