/*
 * These tests check that an event interface's provider, created the way the runtime does, advises
 * one sink on the server's connection point per handler added, passes raised events and their
 * by-ref arguments back to the server, and unadvises on removal or Dispose. A last theory checks
 * the flags on the coclasses' public instance methods.
 */
using System;
using System.Collections.Generic;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using oaInterPratica;
using oaInterPraticaServer;
using Xunit;

namespace oaInterPratica.Tests
{
    /// <summary>
    /// The event plumbing of the interop: the runtime hands the server object (its connection-point
    /// container) to the provider that the event interface names, and each += / -= to that provider.
    /// The COM server oaInterPratica.dll is not here: its stand-in (stubs/oaInterPraticaServer) raises the events.
    /// </summary>
    public class EventiTests
    {
        // As the runtime does on the first handler added to a COM object's event.
        private static T Provider<T>(object server)
        {
            // Indexing [0] assumes the event interface carries the attribute; otherwise this
            // throws.
            var attr = (ComEventInterfaceAttribute)typeof(T).GetCustomAttributes(typeof(ComEventInterfaceAttribute), false)[0];
            // NonPublic is included so that a non-public provider constructor taking the server is
            // found as well.
            return (T)Activator.CreateInstance(attr.EventProvider, BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic, null, new[] { server }, null);
        }

        [Fact]
        public void InterPraticaAvvisaConsegnaERevocaGliEventi()
        {
            var server = new ServerOaInterPratica(typeof(__CInterPratica));
            // The connection point is looked up by the source interface's GUID, and its Sink
            // collection lets each test count the advised sinks.
            var punto = server.Punti[typeof(__CInterPratica).GUID];
            var eventi = Provider<__CInterPratica_Event>(server);

            int inserita = 0;
            __CInterPratica_PraticaInseritaEventHandler suInserita = (ref int id) => inserita = id;
            __CInterPratica_MessaggioEventHandler suMessaggio = (ref string msg) => msg = "letto: " + msg;
            eventi.PraticaInserita += suInserita;
            eventi.Messaggio += suMessaggio;
            // Two handlers on two different events give two sinks, so each += advises on its own.
            Assert.Equal(2, punto.Sink.Count);

            int id1 = 42;
            string msg1 = "pratica salvata";
            // The ref arguments show that a value changed by a handler reaches the server's
            // variable: msg1 comes back with the prefix added.
            server.Solleva<__CInterPratica>(sink => { sink.PraticaInserita(ref id1); sink.Messaggio(ref msg1); });
            Assert.Equal(42, inserita);
            Assert.Equal("letto: pratica salvata", msg1);

            eventi.PraticaInserita -= suInserita;
            // Removing one handler unadvises only its own sink, so the Messaggio sink remains.
            Assert.Equal(1, punto.Sink.Count);
            int id2 = 7;
            server.Solleva<__CInterPratica>(sink => sink.PraticaInserita(ref id2));
            // inserita stays 42 because the removed handler no longer receives id 7.
            Assert.Equal(42, inserita);
        }

        [Fact]
        public void VisGestLVRestituisceIlCancelAlServer()
        {
            var server = new ServerOaInterPratica(typeof(__CVisGestLV));
            var eventi = Provider<__CVisGestLV_Event>(server);

            int spostaSu = 0;
            eventi.CanSpostaSu += (ref bool bCancel) => bCancel = true;
            eventi.SpostaSu += () => spostaSu++;

            bool cancel = false;
            server.Solleva<__CVisGestLV>(sink => { sink.CanSpostaSu(ref cancel); sink.SpostaSu(); });
            // The handler's bCancel = true lands in the server's cancel variable.
            Assert.True(cancel);
            Assert.Equal(1, spostaSu);
        }

        [Fact]
        public void DisposeRevocaOgniSinkRimasto()
        {
            var server = new ServerOaInterPratica(typeof(__CVisGestLV));
            var punto = server.Punti[typeof(__CVisGestLV).GUID];
            var eventi = Provider<__CVisGestLV_Event>(server);
            eventi.SpostaSu += () => { };
            eventi.SpostaGiu += () => { };
            Assert.Equal(2, punto.Sink.Count);

            ((IDisposable)eventi).Dispose();
            // Dispose unadvises every remaining sink even though no -= was made.
            Assert.Empty(punto.Sink);
        }

        [Theory]
        [InlineData(typeof(CInterPraticaClass))]
        [InlineData(typeof(CParamImpVisuraClass))]
        [InlineData(typeof(CVisGestLVClass))]
        public void LeChiamateDellaCoclasseVannoAlServerCom(Type coclasse)
        {
            // A ComImport class's member reaches the server only as runtime internalcall; else the type doesn't load.
            foreach (MethodInfo m in coclasse.GetMethods(BindingFlags.Instance | BindingFlags.Public | BindingFlags.DeclaredOnly))
                Assert.Equal(MethodImplAttributes.Runtime | MethodImplAttributes.InternalCall, m.GetMethodImplementationFlags());
        }
    }
}
