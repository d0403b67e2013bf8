/*
 * STAND-IN for the COM server oaInterPratica.dll, which is a host that isn't here (and Mono has no
 * COM): the server object's connection points. It implements IConnectionPointContainer for the
 * source interfaces it is given, keeps the sinks advised on each, and raises an event by calling the
 * sink interface's method on every sink, as the server does.
 */
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace oaInterPraticaServer
{
    public class ServerOaInterPratica : IConnectionPointContainer
    {
        public readonly Dictionary<Guid, PuntoDiConnessione> Punti = new Dictionary<Guid, PuntoDiConnessione>();

        public ServerOaInterPratica(params Type[] interfacceSorgente)
        {
            foreach (Type t in interfacceSorgente) Punti[t.GUID] = new PuntoDiConnessione(t.GUID, this);
        }

        /// <summary>Raises an event of the source interface T: calls it on every sink advised for T.</summary>
        public void Solleva<T>(Action<T> evento)
        {
            foreach (object sink in new List<object>(Punti[typeof(T).GUID].Sink.Values)) evento((T)sink);
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            PuntoDiConnessione punto;
            if (!Punti.TryGetValue(riid, out punto)) throw new COMException("CONNECT_E_NOCONNECTION", unchecked((int)0x80040200));
            ppCP = punto;
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotImplementedException(); }
    }

    public class PuntoDiConnessione : IConnectionPoint
    {
        public readonly Dictionary<int, object> Sink = new Dictionary<int, object>();
        private readonly Guid _iid;
        private readonly IConnectionPointContainer _server;
        private int _ultimoCookie;

        public PuntoDiConnessione(Guid iid, IConnectionPointContainer server) { _iid = iid; _server = server; }

        public void Advise(object pUnkSink, out int pdwCookie) { pdwCookie = ++_ultimoCookie; Sink.Add(pdwCookie, pUnkSink); }
        public void Unadvise(int dwCookie) { if (!Sink.Remove(dwCookie)) throw new COMException("CONNECT_E_NOCONNECTION", unchecked((int)0x80040200)); }
        public void GetConnectionInterface(out Guid pIID) { pIID = _iid; }
        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { ppCPC = _server; }
        public void EnumConnections(out IEnumConnections ppEnum) { throw new NotImplementedException(); }
    }
}
