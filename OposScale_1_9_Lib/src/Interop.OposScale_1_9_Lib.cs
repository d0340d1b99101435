/*
 * Connects .NET event handlers to a COM object's outgoing event interface through the connection
 * point mechanism. The provider wraps the object's connection point container, and the first
 * handler added looks up the connection point. Each added handler gets its own sink helper, which
 * is advised to that connection point and kept with its cookie in one list shared by all four
 * events. When the COM object raises an event, it calls the matching method on the advised sinks,
 * and each sink forwards the call only if it holds a handler for that event. Removing the last
 * sink releases the connection point, so the next add looks it up again, and one lock on the
 * provider guards every add and remove.
 */
namespace OposScale_1_9_Lib
{

    /// <summary>
    /// Implements the event interface the COM object calls back on. One instance backs one
    /// subscription, so the provider sets only one of its four delegate fields, and calls for the
    /// other events fall through the null checks.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute((short)0x0010)]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public  sealed class _IOPOSScaleEvents_SinkHelper : _IOPOSScaleEvents
    {
        public _IOPOSScaleEvents_DataEventEventHandler m_DataEventDelegate;

        public _IOPOSScaleEvents_DirectIOEventEventHandler m_DirectIOEventDelegate;

        public _IOPOSScaleEvents_ErrorEventEventHandler m_ErrorEventDelegate;

        public _IOPOSScaleEvents_StatusUpdateEventEventHandler m_StatusUpdateEventDelegate;

        /// <summary>
        /// The cookie Advise returned for this sink; remove passes it to Unadvise, so it must stay
        /// paired with the sink it was issued for.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Called by the COM source; with no handler stored here the event is dropped silently.
        /// </summary>
        public void DataEvent(int Status)
        {
            if (m_DataEventDelegate != null) { m_DataEventDelegate(Status); }
        }

        public void DirectIOEvent(int EventNumber, ref int pData, ref string pString)
        {
            // The handler may change pData and pString. Because they are ref, whatever it leaves
            // there goes back to the COM source when the call returns.
            if (m_DirectIOEventDelegate != null) { m_DirectIOEventDelegate(EventNumber, ref pData, ref pString); }
        }

        public void ErrorEvent(int ResultCode, int ResultCodeExtended, int ErrorLocus, ref int pErrorResponse)
        {
            // The handler may set pErrorResponse, and that value is what the COM source receives
            // as the error response.
            if (m_ErrorEventDelegate != null) { m_ErrorEventDelegate(ResultCode, ResultCodeExtended, ErrorLocus, ref pErrorResponse); }
        }

        public void StatusUpdateEvent(int Data)
        {
            if (m_StatusUpdateEventDelegate != null) { m_StatusUpdateEventDelegate(Data); }
        }

        /// <summary>
        /// Internal, so outside code cannot create sinks; every field starts empty, and the
        /// provider fills in the cookie and one delegate after advising.
        /// </summary>
        internal _IOPOSScaleEvents_SinkHelper()
        {
            m_dwCookie = 0;
            m_DataEventDelegate = null;
            m_DirectIOEventDelegate = null;
            m_ErrorEventDelegate = null;
            m_StatusUpdateEventDelegate = null;
        }

    }

    internal sealed partial class _IOPOSScaleEvents_EventProvider : _IOPOSScaleEvents_Event, global::System.IDisposable
    {
        /// <summary>
        /// Set once by the constructor and used only by Init to find the connection point.
        /// </summary>
        private global::System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Holds the sinks for all four events together, in add order; it is null until the first
        /// add and again after the last sink is removed.
        /// </summary>
        private global::System.Collections.ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Null means no connection point is held, which makes the next add call Init.
        /// </summary>
        private global::System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Looks up the connection point for the event interface and starts a fresh, empty sink
        /// list; it runs under the lock taken by the add accessor that calls it.
        /// </summary>
        private void Init()
        {
            global::System.Runtime.InteropServices.ComTypes.IConnectionPoint pConnectionPoint = null;
            // These 16 bytes form the id of the event interface to connect to; the Guid
            // constructor requires exactly 16.
            global::System.Guid eventInterfaceId = new global::System.Guid(new byte[]{ 115, 1, 185, 204, 30, 184, 210, 17, 171, 116, 0, 64, 5, 76, 55, 25 });
            m_ConnectionPointContainer.FindConnectionPoint(ref eventInterfaceId, out pConnectionPoint);
            m_ConnectionPoint = pConnectionPoint;
            m_aEventSinkHelpers = new global::System.Collections.ArrayList();
        }
        public event _IOPOSScaleEvents_DataEventEventHandler DataEvent
        {
            add
            {
                // Every add and remove accessor of all four events locks this same object, so the
                // list and the connection point are never changed by two of them at once.
                global::System.Threading.Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    _IOPOSScaleEvents_SinkHelper eventSink = new _IOPOSScaleEvents_SinkHelper();
                    int cookie = 0;
                    // If Advise throws, the sink is never added and the finally block still
                    // releases the lock; on success the cookie is stored before the handler is
                    // attached.
                    m_ConnectionPoint.Advise(eventSink, out cookie);
                    eventSink.m_dwCookie = cookie;
                    eventSink.m_DataEventDelegate = value;
                    // Adding the same handler twice creates two sinks, so each event reaches it
                    // through both until it is removed twice.
                    m_aEventSinkHelpers.Add(eventSink);
                }
                finally {
                    global::System.Threading.Monitor.Exit(this);
                }
            }

            remove
            {
                global::System.Threading.Monitor.Enter(this);
                try {
                    // A remove when nothing was ever added, or after the last sink was released,
                    // finds a null list and does nothing.
                    if (m_aEventSinkHelpers != null)
                    {
                        // length is the count before removal, and it decides below whether other
                        // sinks still remain.
                        int length = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < length; i++) {
                            _IOPOSScaleEvents_SinkHelper sink = (_IOPOSScaleEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Delegate Equals compares target and method, so an equal but
                            // separately created delegate matches; only the first matching sink is
                            // removed.
                            if (sink.m_DataEventDelegate != null && sink.m_DataEventDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Other sinks remain, of this or any other event, so the
                                // connection point stays. Example: with one DataEvent sink and one
                                // ErrorEvent sink, removing the DataEvent handler sees length 2
                                // and stops here, and removing the ErrorEvent handler next sees
                                // length 1 and falls through. Breaking also ends the loop after
                                // RemoveAt has shifted the entries.
                                if (length > 1) {
                                    break;
                                }
                                // The last sink is gone, so the connection point is released and
                                // both fields are cleared, which makes the next add run Init
                                // again.
                                global::System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                        }
                    }
                }
                finally {
                    global::System.Threading.Monitor.Exit(this);
                }
            }
        }

        public event _IOPOSScaleEvents_DirectIOEventEventHandler DirectIOEvent
        {
            add
            {
                global::System.Threading.Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    _IOPOSScaleEvents_SinkHelper eventSink = new _IOPOSScaleEvents_SinkHelper();
                    int cookie = 0;
                    m_ConnectionPoint.Advise(eventSink, out cookie);
                    eventSink.m_dwCookie = cookie;
                    // Same flow as DataEvent, but the handler goes into the DirectIO field, so
                    // this sink responds only to DirectIO calls.
                    eventSink.m_DirectIOEventDelegate = value;
                    m_aEventSinkHelpers.Add(eventSink);
                }
                finally {
                    global::System.Threading.Monitor.Exit(this);
                }
            }

            remove
            {
                global::System.Threading.Monitor.Enter(this);
                try {
                    if (m_aEventSinkHelpers != null)
                    {
                        int length = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < length; i++) {
                            _IOPOSScaleEvents_SinkHelper sink = (_IOPOSScaleEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Matches only sinks whose DirectIO handler equals value; a sink for
                            // another event is skipped even if it wraps the same method.
                            if (sink.m_DirectIOEventDelegate != null && sink.m_DirectIOEventDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if (length > 1) {
                                    break;
                                }
                                global::System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                        }
                    }
                }
                finally {
                    global::System.Threading.Monitor.Exit(this);
                }
            }
        }

        public event _IOPOSScaleEvents_ErrorEventEventHandler ErrorEvent
        {
            add
            {
                global::System.Threading.Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    _IOPOSScaleEvents_SinkHelper eventSink = new _IOPOSScaleEvents_SinkHelper();
                    int cookie = 0;
                    m_ConnectionPoint.Advise(eventSink, out cookie);
                    eventSink.m_dwCookie = cookie;
                    // The handler lands in the error field, so this sink answers only error calls
                    // and can set the response the COM source reads back.
                    eventSink.m_ErrorEventDelegate = value;
                    m_aEventSinkHelpers.Add(eventSink);
                }
                finally {
                    global::System.Threading.Monitor.Exit(this);
                }
            }

            remove
            {
                global::System.Threading.Monitor.Enter(this);
                try {
                    if (m_aEventSinkHelpers != null)
                    {
                        int length = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < length; i++) {
                            _IOPOSScaleEvents_SinkHelper sink = (_IOPOSScaleEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Matches only sinks holding an equal error handler; the first match
                            // is unadvised and removed.
                            if (sink.m_ErrorEventDelegate != null && sink.m_ErrorEventDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if (length > 1) {
                                    break;
                                }
                                global::System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                        }
                    }
                }
                finally {
                    global::System.Threading.Monitor.Exit(this);
                }
            }
        }

        public event _IOPOSScaleEvents_StatusUpdateEventEventHandler StatusUpdateEvent
        {
            add
            {
                global::System.Threading.Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    _IOPOSScaleEvents_SinkHelper eventSink = new _IOPOSScaleEvents_SinkHelper();
                    int cookie = 0;
                    m_ConnectionPoint.Advise(eventSink, out cookie);
                    eventSink.m_dwCookie = cookie;
                    // The handler lands in the status update field, so this sink ignores the other
                    // three events.
                    eventSink.m_StatusUpdateEventDelegate = value;
                    m_aEventSinkHelpers.Add(eventSink);
                }
                finally {
                    global::System.Threading.Monitor.Exit(this);
                }
            }

            remove
            {
                global::System.Threading.Monitor.Enter(this);
                try {
                    if (m_aEventSinkHelpers != null)
                    {
                        int length = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < length; i++) {
                            _IOPOSScaleEvents_SinkHelper sink = (_IOPOSScaleEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Matches only sinks holding an equal status update handler; the first
                            // match is unadvised and removed.
                            if (sink.m_StatusUpdateEventDelegate != null && sink.m_StatusUpdateEventDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if (length > 1) {
                                    break;
                                }
                                // Because the list is shared, this release happens only when no
                                // sink of any event is left.
                                global::System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                        }
                    }
                }
                finally {
                    global::System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// The cast throws InvalidCastException when container does not support connection points;
        /// no connection is made until the first handler is added.
        /// </summary>
        public _IOPOSScaleEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (global::System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
        }

        /// <summary>
        /// Calls Finalize directly and then tells the garbage collector not to run the finalizer
        /// for this object later.
        /// </summary>
        public void Dispose()
        {
            Finalize();
            global::System.GC.SuppressFinalize(this);
        }

    }
}
