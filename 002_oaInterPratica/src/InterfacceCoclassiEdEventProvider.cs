/*
 * Declares the COM-imported coclass interfaces, the hidden event interfaces that expose the
 * servers' outgoing calls as .NET events, and one half of the two partial event-provider classes.
 * A ComImport interface with CoClass lets managed code write `new CInterPratica()` and get an
 * instance of the named class. Each explicit event accessor hands its handler to the matching
 * add_/remove_ method in the provider's other half, which keeps one advised sink helper per
 * handler. Cleanup runs from Dispose or the finalizer. It takes the same lock as those methods,
 * unadvises every sink still held and releases the connection point.
 */
namespace oaInterPratica
{
    using System;
    using System.Runtime.InteropServices;

    #region Coclass interfaces

    /// <summary>
    /// Combines the method interface with the event interface, so one reference both calls the
    /// server and subscribes to its events; CoClass makes `new` on this interface create a
    /// CInterPraticaClass.
    /// </summary>
    [ComImport]
    [Guid("C6497649-1FC9-4EFD-B529-2D2950CE9FDA")]
    [CoClass(typeof(CInterPraticaClass))]
    public interface CInterPratica : _CInterPratica, __CInterPratica_Event
    {
    }

    /// <summary>
    /// Inherits only the method interface, so this type exposes no events.
    /// </summary>
    [ComImport]
    [Guid("BEE16A6A-B9E8-11E0-B6C1-000C29FFA556")]
    [CoClass(typeof(CParamImpVisuraClass))]
    public interface CParamImpVisura : _CParamImpVisura
    {
    }

    /// <summary>
    /// Same shape as CInterPratica: the methods of _CVisGestLV plus the events of
    /// __CVisGestLV_Event, with `new` creating a CVisGestLVClass.
    /// </summary>
    [ComImport]
    [Guid("D8A0589F-A584-11E1-B6DA-000C29FFA556")]
    [CoClass(typeof(CVisGestLVClass))]
    public interface CVisGestLV : _CVisGestLV, __CVisGestLV_Event
    {
    }

    /// <summary>
    ///Parametri dei firmatari (CompilaFirmatari): passed to the server as an interface pointer;
    ///its default interface and GUID are not in these files.
    ///</summary>
    public interface CParamFirmatari
    {
    }

    #endregion

    #region Event interfaces

    /// <summary>
    /// ComEventInterface names the COM source interface and the provider type the runtime builds
    /// for these events; ComVisible(false) keeps the interface out of what COM sees.
    /// </summary>
    [ComEventInterface(typeof(__CInterPratica), typeof(__CInterPratica_EventProvider))]
    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CInterPratica_Event
    {
        /// <summary>
        /// Each event matches one method of __CInterPratica, which __CInterPratica_SinkHelper
        /// implements and forwards to the subscribed delegate.
        /// </summary>
        event __CInterPratica_PraticaInseritaEventHandler PraticaInserita;
        event __CInterPratica_AdempimentoPRAEventHandler AdempimentoPRA;
        event __CInterPratica_MessaggioEventHandler Messaggio;
        event __CInterPratica_snSendMessageEventHandler snSendMessage;
    }

    [ComEventInterface(typeof(__CVisGestLV), typeof(__CVisGestLV_EventProvider))]
    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CVisGestLV_Event
    {
        event __CVisGestLV_SpostaSuEventHandler SpostaSu;
        event __CVisGestLV_SpostaGiuEventHandler SpostaGiu;
        event __CVisGestLV_CanSpostaSuEventHandler CanSpostaSu;
        event __CVisGestLV_CanSpostaGiuEventHandler CanSpostaGiu;
    }

    #endregion

    #region Event providers: the events and the release of the sinks

    // The runtime creates a provider with the server object (its connection-point container) when a
    // handler is first added to one of the object's events, and hands each add/remove on to it.
    internal sealed partial class __CVisGestLV_EventProvider
    {
        /// <summary>
        /// The explicit implementation makes these accessors reachable only through
        /// __CVisGestLV_Event, and they do nothing besides forwarding to add_/remove_.
        /// </summary>
        event __CVisGestLV_SpostaSuEventHandler __CVisGestLV_Event.SpostaSu
        {
            add { add_SpostaSu(value); }
            remove { remove_SpostaSu(value); }
        }

        event __CVisGestLV_SpostaGiuEventHandler __CVisGestLV_Event.SpostaGiu
        {
            add { add_SpostaGiu(value); }
            remove { remove_SpostaGiu(value); }
        }

        event __CVisGestLV_CanSpostaSuEventHandler __CVisGestLV_Event.CanSpostaSu
        {
            add { add_CanSpostaSu(value); }
            remove { remove_CanSpostaSu(value); }
        }

        event __CVisGestLV_CanSpostaGiuEventHandler __CVisGestLV_Event.CanSpostaGiu
        {
            add { add_CanSpostaGiu(value); }
            remove { remove_CanSpostaGiu(value); }
        }

        /// <summary>
        /// Runs only if Dispose was not called, because Dispose suppresses finalization; it lets go
        /// of any sinks left advised on the server.
        /// </summary>
        ~__CVisGestLV_EventProvider()
        {
            Cleanup();
        }

        // Unadvises every sink still on the connection point and lets the connection point go.
        private void Cleanup()
        {
            // Locks the same monitor as the add_/remove_ methods, so the sink list cannot change
            // while it is being walked.
            System.Threading.Monitor.Enter(this);
            try
            {
                // Null when no handler was ever added, when the last one was removed, or when
                // cleanup already ran.
                if (m_ConnectionPoint == null) return;

                foreach (__CVisGestLV_SinkHelper tmpSinkHelper in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                // Nulling both fields makes a later add_ call see no connection point and run Init
                // again.
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
            catch (Exception)
            {
                // the server may be gone already: nothing is left to release
            }
            finally
            {
                // Runs even after the early return at the null check, so the monitor is never left
                // held.
                System.Threading.Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __CInterPratica_EventProvider
    {
        event __CInterPratica_PraticaInseritaEventHandler __CInterPratica_Event.PraticaInserita
        {
            add { add_PraticaInserita(value); }
            remove { remove_PraticaInserita(value); }
        }

        event __CInterPratica_AdempimentoPRAEventHandler __CInterPratica_Event.AdempimentoPRA
        {
            add { add_AdempimentoPRA(value); }
            remove { remove_AdempimentoPRA(value); }
        }

        event __CInterPratica_MessaggioEventHandler __CInterPratica_Event.Messaggio
        {
            add { add_Messaggio(value); }
            remove { remove_Messaggio(value); }
        }

        event __CInterPratica_snSendMessageEventHandler __CInterPratica_Event.snSendMessage
        {
            add { add_snSendMessage(value); }
            remove { remove_snSendMessage(value); }
        }

        /// <summary>
        /// Same steps as the __CVisGestLV provider's finalizer and Cleanup, applied to the
        /// __CInterPratica sinks.
        /// </summary>
        ~__CInterPratica_EventProvider()
        {
            Cleanup();
        }

        // Unadvises every sink still on the connection point and lets the connection point go.
        private void Cleanup()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) return;

                foreach (__CInterPratica_SinkHelper tmpSinkHelper in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
            catch (Exception)
            {
                // the server may be gone already: nothing is left to release
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }

    #endregion
}
