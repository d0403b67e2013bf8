/*
 * Carries calls from two COM servers to managed delegates through the connection-point protocol.
 * Each event provider keeps the server's IConnectionPointContainer. When an add_ call finds no
 * connection point, it first looks one up for the outgoing interface. Then every add_ call creates
 * a fresh sink helper, Advises it and stores the returned cookie and the single handler. The
 * server calls the helper's interface methods, which invoke that handler if it is set. A remove_
 * call finds the first helper holding an equal handler and Unadvises it; when that helper was the
 * last one, it also releases the connection point.
 */
namespace oaInterPratica {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Collections;

    #region Event Support from class __CVisGestLV

    /// <summary>
    /// ClassInterface None means no class interface is exposed, so COM reaches this object only
    /// through __CVisGestLV, whose methods the server calls on each advised sink.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __CVisGestLV_SinkHelper : __CVisGestLV
    {
        /// <summary>
        /// The add_ method that creates a helper sets exactly one of these four fields; the others
        /// stay null, so this helper ignores the other three events.
        /// </summary>
        public __CVisGestLV_SpostaSuEventHandler    m_SpostaSuDelegate;
        public __CVisGestLV_SpostaGiuEventHandler   m_SpostaGiuDelegate;
        public __CVisGestLV_CanSpostaSuEventHandler m_CanSpostaSuDelegate;
        public __CVisGestLV_CanSpostaGiuEventHandler    m_CanSpostaGiuDelegate;

        /// <summary>
        /// Cookie returned by Advise; the provider passes it back to Unadvise to break this
        /// helper's connection.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Called by the server; with no handler stored here, the call returns without doing
        /// anything.
        /// </summary>
        public void SpostaSu()
        {
            if (m_SpostaSuDelegate != null) m_SpostaSuDelegate();
        }

        public void SpostaGiu()
        {
            if (m_SpostaGiuDelegate != null) m_SpostaGiuDelegate();
        }

        /// <summary>
        /// The bool is passed by reference, so a handler that assigns it changes the value the
        /// server reads when this call returns.
        /// </summary>
        public void CanSpostaSu(ref bool a)
        {
            if (m_CanSpostaSuDelegate != null ) m_CanSpostaSuDelegate(ref a);
        }

        public void CanSpostaGiu(ref bool a)
        {
            if (m_CanSpostaGiuDelegate != null ) m_CanSpostaGiuDelegate(ref a);
        }

        /// <summary>
        /// Internal, so only code in this assembly (the providers) creates helpers; each starts
        /// with cookie 0 and no handlers.
        /// </summary>
        internal __CVisGestLV_SinkHelper()
        {
            m_dwCookie = 0;
            m_SpostaSuDelegate = null;
            m_SpostaGiuDelegate = null;
            m_CanSpostaSuDelegate = null;
            m_CanSpostaGiuDelegate = null;
        }
    }

    internal sealed partial class __CVisGestLV_EventProvider : __CVisGestLV_Event, IDisposable
    {
        /// <summary>
        /// Set once by the constructor and never cleared, so Init can look up the connection point
        /// again after the last handler was removed.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// One helper per added handler, in the order added; it is null whenever m_ConnectionPoint
        /// is null.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Precondition: the container passed to the constructor is not null. A failing
        /// FindConnectionPoint throws out of the calling add_ method and leaves m_ConnectionPoint
        /// null, so the next add_ call tries again.
        /// </summary>
        private void Init()
        {
            IConnectionPoint tmpConnectionPoint = null;
            // IID of the outgoing interface whose connection point is requested from the
            // container.
            Guid tmpIID = new Guid(0xd8a058a0, 0xa584, 0x11e1, 0xb6, 0xda, 0x0, 0xc, 0x29, 0xff, 0xa5, 0x56);
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
            m_ConnectionPoint = tmpConnectionPoint;
            // A new empty list goes with each new connection point, so a list never holds helpers
            // advised on an earlier one.
            m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Runs under the provider lock. Adding the same handler twice creates two helpers and two
        /// connections, so the handler then runs twice per event until it is removed twice.
        /// </summary>
        public void add_SpostaSu(__CVisGestLV_SpostaSuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Lazy start: the connection point is looked up only when a first handler arrives,
                // or when one arrives after the last was removed.
                if (m_ConnectionPoint == null) Init();

                __CVisGestLV_SinkHelper tmpSinkHelper = new __CVisGestLV_SinkHelper();
                int cookie = 0;
                // If Advise throws, the finally still releases the lock and the helper is never
                // added to the list. The connection point found by Init is kept.
                m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                tmpSinkHelper.m_dwCookie = cookie;
                // The handler is stored after Advise returns, so an event the server raises in
                // between reaches a helper with no handler and is dropped.
                tmpSinkHelper.m_SpostaSuDelegate = handler;
                // Keeping the helper in the list holds the cookie needed later by remove_SpostaSu
                // and Cleanup.
                m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removing a handler that was never added, or calling this before any add_, changes
        /// nothing.
        /// </summary>
        public void remove_SpostaSu(__CVisGestLV_SpostaSuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null) return;

                // The count is read before the loop, so it is stale once RemoveAt runs; the break
                // right after the removal keeps the loop from reading past the shortened list.
                int cnt = m_aEventSinkHelpers.Count;
                for (int index = 0; index < cnt; index++)
                {
                    __CVisGestLV_SinkHelper tmpSinkHelper = (__CVisGestLV_SinkHelper) m_aEventSinkHelpers[index];
                    // Delegate equality compares target and method, so a new delegate built from
                    // the same instance method matches the stored one.
                    if ((tmpSinkHelper.m_SpostaSuDelegate != null) && ((tmpSinkHelper.m_SpostaSuDelegate.Equals(handler))))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                        // Example: adding SpostaSu handler A and then SpostaGiu handler B gives a
                        // list [hA, hB]. Removing A sees cnt 2, so the connection point stays;
                        // removing B next sees cnt 1, so the point is released and both fields
                        // become null.
                        if (cnt == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        // Only the first matching helper is removed, so one call undoes one add.
                        break;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }


        /// <summary>
        /// Same steps as add_SpostaSu, but the helper's handler goes into m_SpostaGiuDelegate.
        /// </summary>
        public void add_SpostaGiu(__CVisGestLV_SpostaGiuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) Init();

                __CVisGestLV_SinkHelper tmpSinkHelper = new __CVisGestLV_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                tmpSinkHelper.m_dwCookie = cookie;
                tmpSinkHelper.m_SpostaGiuDelegate = handler;
                m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same search as remove_SpostaSu, matching on m_SpostaGiuDelegate; helpers added for other
        /// events are skipped because this field is null on them.
        /// </summary>
        public void remove_SpostaGiu(__CVisGestLV_SpostaGiuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null) return;

                int cnt = m_aEventSinkHelpers.Count;
                for (int index = 0; index < cnt; index++)
                {
                    __CVisGestLV_SinkHelper tmpSinkHelper = (__CVisGestLV_SinkHelper) m_aEventSinkHelpers[index];
                    if ((tmpSinkHelper.m_SpostaGiuDelegate != null) && ((tmpSinkHelper.m_SpostaGiuDelegate.Equals(handler))))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                        if (cnt == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }


        /// <summary>
        /// Same steps as add_SpostaSu; the handler can set the ref bool the server passes to
        /// CanSpostaSu.
        /// </summary>
        public void add_CanSpostaSu(__CVisGestLV_CanSpostaSuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) Init();

                __CVisGestLV_SinkHelper tmpSinkHelper = new __CVisGestLV_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                tmpSinkHelper.m_dwCookie = cookie;
                tmpSinkHelper.m_CanSpostaSuDelegate = handler;
                m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same search as remove_SpostaSu, matching on m_CanSpostaSuDelegate.
        /// </summary>
        public void remove_CanSpostaSu(__CVisGestLV_CanSpostaSuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null) return;

                int cnt = m_aEventSinkHelpers.Count;
                for (int index = 0; index < cnt; index++)
                {
                    __CVisGestLV_SinkHelper tmpSinkHelper = (__CVisGestLV_SinkHelper) m_aEventSinkHelpers[index];
                    if ((tmpSinkHelper.m_CanSpostaSuDelegate != null) && ((tmpSinkHelper.m_CanSpostaSuDelegate.Equals(handler))))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                        if (cnt == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }


        /// <summary>
        /// Same steps as add_SpostaSu, filling m_CanSpostaGiuDelegate.
        /// </summary>
        public void add_CanSpostaGiu(__CVisGestLV_CanSpostaGiuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) Init();

                __CVisGestLV_SinkHelper tmpSinkHelper = new __CVisGestLV_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                tmpSinkHelper.m_dwCookie = cookie;
                tmpSinkHelper.m_CanSpostaGiuDelegate = handler;
                m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same search as remove_SpostaSu, matching on m_CanSpostaGiuDelegate; once it removes the
        /// last helper, the next add_ runs Init again.
        /// </summary>
        public void remove_CanSpostaGiu(__CVisGestLV_CanSpostaGiuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null) return;

                int cnt = m_aEventSinkHelpers.Count;
                for (int index = 0; index < cnt; index++)
                {
                    __CVisGestLV_SinkHelper tmpSinkHelper = (__CVisGestLV_SinkHelper) m_aEventSinkHelpers[index];
                    if ((tmpSinkHelper.m_CanSpostaGiuDelegate != null) && ((tmpSinkHelper.m_CanSpostaGiuDelegate.Equals(handler))))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                        if (cnt == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// The cast throws InvalidCastException if the object does not implement
        /// IConnectionPointContainer; no COM work happens until the first add_.
        /// </summary>
        public __CVisGestLV_EventProvider(object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer) container;
        }

        /// <summary>
        /// Unadvises every remaining sink and releases the connection point, then stops the
        /// finalizer from doing the same again.
        /// </summary>
        public void Dispose()
        {
            Cleanup();
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Event Support from class __CInterPratica

    /// <summary>
    /// COM sees this helper only through __CInterPratica; the server calls those methods on every
    /// advised sink.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __CInterPratica_SinkHelper : __CInterPratica
    {
        /// <summary>
        /// As with the __CVisGestLV helper, only the field set by the creating add_ method is
        /// non-null.
        /// </summary>
        public __CInterPratica_PraticaInseritaEventHandler  m_PraticaInseritaDelegate;
        public __CInterPratica_AdempimentoPRAEventHandler   m_AdempimentoPRADelegate;
        public __CInterPratica_MessaggioEventHandler    m_MessaggioDelegate;
        public __CInterPratica_snSendMessageEventHandler    m_snSendMessageDelegate;

        public int m_dwCookie;

        /// <summary>
        /// The int is passed by reference, so a handler that changes it hands the new value back to
        /// the server.
        /// </summary>
        public void PraticaInserita(ref int a)
        {
            if (m_PraticaInseritaDelegate != null) m_PraticaInseritaDelegate(ref a);
        }

        public void AdempimentoPRA(ref int a)
        {
            if (m_AdempimentoPRADelegate != null) m_AdempimentoPRADelegate(ref a);
        }

        /// <summary>
        /// The handler may replace the string, and the server receives the new reference when the
        /// call returns.
        /// </summary>
        public void Messaggio(ref string a)
        {
            if (m_MessaggioDelegate != null) m_MessaggioDelegate(ref a);
        }

        /// <summary>
        /// The CEventi argument is passed by reference and forwarded unchanged to the handler,
        /// which may replace it.
        /// </summary>
        public void snSendMessage(ref OACom2DotNet.CEventi a)
        {
            if (m_snSendMessageDelegate != null) m_snSendMessageDelegate(ref a);
        }

        internal __CInterPratica_SinkHelper()
        {
            m_dwCookie = 0;
            m_PraticaInseritaDelegate = null;
            m_AdempimentoPRADelegate = null;
            m_MessaggioDelegate = null;
            m_snSendMessageDelegate = null;
        }
    }

    internal sealed partial class __CInterPratica_EventProvider : __CInterPratica_Event, IDisposable
    {
        private IConnectionPointContainer m_ConnectionPointContainer;
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Same as the __CVisGestLV provider's Init, but for the __CInterPratica outgoing
        /// interface.
        /// </summary>
        private void Init()
        {
            IConnectionPoint tmpConnectionPoint = null;
            // IID of the outgoing interface whose connection point this provider advises sinks on.
            Guid tmpIID = new Guid(0x769cefd6, 0x0fbe, 0x4dc7, 0xa6, 0xa9, 0xa1, 0x3c, 0x45, 0x7e, 0x5b, 0x92);
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
            m_ConnectionPoint = tmpConnectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Each call advises one new helper holding just this handler; a handler added twice gets
        /// two connections.
        /// </summary>
        public void add_PraticaInserita(__CInterPratica_PraticaInseritaEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) Init();

                __CInterPratica_SinkHelper tmpSinkHelper = new __CInterPratica_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                tmpSinkHelper.m_dwCookie = cookie;
                tmpSinkHelper.m_PraticaInseritaDelegate = handler;
                m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first helper whose PraticaInserita handler equals the given one, and
        /// releases the connection point when it was the only helper left.
        /// </summary>
        public void remove_PraticaInserita(__CInterPratica_PraticaInseritaEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null) return;

                int cnt = m_aEventSinkHelpers.Count;
                for (int index = 0; index < cnt; index++)
                {
                    __CInterPratica_SinkHelper tmpSinkHelper = (__CInterPratica_SinkHelper) m_aEventSinkHelpers[index];
                    if ((tmpSinkHelper.m_PraticaInseritaDelegate != null) && ((tmpSinkHelper.m_PraticaInseritaDelegate.Equals(handler))))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                        if (cnt == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }


        /// <summary>
        /// Same steps as add_PraticaInserita, filling m_AdempimentoPRADelegate.
        /// </summary>
        public void add_AdempimentoPRA(__CInterPratica_AdempimentoPRAEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) Init();

                __CInterPratica_SinkHelper tmpSinkHelper = new __CInterPratica_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                tmpSinkHelper.m_dwCookie = cookie;
                tmpSinkHelper.m_AdempimentoPRADelegate = handler;
                m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same search as remove_PraticaInserita, matching on m_AdempimentoPRADelegate.
        /// </summary>
        public void remove_AdempimentoPRA(__CInterPratica_AdempimentoPRAEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null) return;

                int cnt = m_aEventSinkHelpers.Count;
                for (int index = 0; index < cnt; index++)
                {
                    __CInterPratica_SinkHelper tmpSinkHelper = (__CInterPratica_SinkHelper) m_aEventSinkHelpers[index];
                    if ((tmpSinkHelper.m_AdempimentoPRADelegate != null) && ((tmpSinkHelper.m_AdempimentoPRADelegate.Equals(handler))))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                        if (cnt == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }


        /// <summary>
        /// Same steps as add_PraticaInserita, filling m_MessaggioDelegate.
        /// </summary>
        public void add_Messaggio(__CInterPratica_MessaggioEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) Init();

                __CInterPratica_SinkHelper tmpSinkHelper = new __CInterPratica_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                tmpSinkHelper.m_dwCookie = cookie;
                tmpSinkHelper.m_MessaggioDelegate = handler;
                m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same search as remove_PraticaInserita, matching on m_MessaggioDelegate.
        /// </summary>
        public void remove_Messaggio(__CInterPratica_MessaggioEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null) return;

                int cnt = m_aEventSinkHelpers.Count;
                for (int index = 0; index < cnt; index++)
                {
                    __CInterPratica_SinkHelper tmpSinkHelper = (__CInterPratica_SinkHelper) m_aEventSinkHelpers[index];
                    if ((tmpSinkHelper.m_MessaggioDelegate != null) && ((tmpSinkHelper.m_MessaggioDelegate.Equals(handler))))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                        if (cnt == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }


        /// <summary>
        /// Same steps as add_PraticaInserita, filling m_snSendMessageDelegate.
        /// </summary>
        public void add_snSendMessage(__CInterPratica_snSendMessageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) Init();

                __CInterPratica_SinkHelper tmpSinkHelper = new __CInterPratica_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                tmpSinkHelper.m_dwCookie = cookie;
                tmpSinkHelper.m_snSendMessageDelegate = handler;
                m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same search as remove_PraticaInserita, matching on m_snSendMessageDelegate; the cnt == 1
        /// case clears both fields so the next add_ runs Init.
        /// </summary>
        public void remove_snSendMessage(__CInterPratica_snSendMessageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null) return;

                int cnt = m_aEventSinkHelpers.Count;
                for (int index = 0; index < cnt; index++)
                {
                    __CInterPratica_SinkHelper tmpSinkHelper = (__CInterPratica_SinkHelper) m_aEventSinkHelpers[index];
                    if ((tmpSinkHelper.m_snSendMessageDelegate != null) && ((tmpSinkHelper.m_snSendMessageDelegate.Equals(handler))))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                        if (cnt == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Keeps the container for Init; the cast fails if the object does not implement
        /// IConnectionPointContainer.
        /// </summary>
        public __CInterPratica_EventProvider(object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer) container;
        }

        /// <summary>
        /// Releases all remaining sinks right away instead of leaving that to the finalizer, which
        /// SuppressFinalize then skips.
        /// </summary>
        public void Dispose()
        {
            Cleanup();
            GC.SuppressFinalize(this);
        }
    }
    #endregion
}
