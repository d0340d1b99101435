namespace OposScale_1_9_Lib
{

    /// <summary>
    /// The outgoing (event) interface of the scale control object. Its GUID is the one the event
    /// provider's Init asks the connection point container for; the DispIds follow the SO methods
    /// that raise the events (SOData 1, SODirectIO 2, SOError 3, SOStatusUpdate 5).
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("CCB90173-B81E-11D2-AB74-0040054C3719")]
    [global::System.Runtime.InteropServices.InterfaceTypeAttribute(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute((short)0x1000)]
    public  interface _IOPOSScaleEvents
    {
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        void DataEvent([global::System.Runtime.InteropServices.In()] int Status);
        /// <summary>
        /// pData and pString are in/out: what the handler leaves there goes back to the service.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        void DirectIOEvent([global::System.Runtime.InteropServices.In()] int EventNumber, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref  int pData, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref  string pString);
        /// <summary>
        /// pErrorResponse is in/out: the handler's choice of how to go on after the error.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        void ErrorEvent([global::System.Runtime.InteropServices.In()] int ResultCode, [global::System.Runtime.InteropServices.In()] int ResultCodeExtended, [global::System.Runtime.InteropServices.In()] int ErrorLocus, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref  int pErrorResponse);
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        void StatusUpdateEvent([global::System.Runtime.InteropServices.In()] int Data);
    }

    /// <summary>
    /// The .NET face of _IOPOSScaleEvents: the runtime creates the event provider named here when
    /// a handler is added to a COM object's events. It declares no events of its own, because
    /// OPOSScaleClass, which implements it, holds none; the provider declares the four.
    /// </summary>
    [global::System.Runtime.InteropServices.ComEventInterfaceAttribute(typeof(_IOPOSScaleEvents), typeof(_IOPOSScaleEvents_EventProvider))]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute((short)0x0010)]
    [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public  interface _IOPOSScaleEvents_Event
    {
    }

    /// <summary>
    /// The coclass interface: it carries the default interface's GUID, and "new OPOSScale()" creates
    /// the OPOSScaleClass named in CoClass.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("CCB93171-B81E-11D2-AB74-0040054C3719")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(OPOSScaleClass))]
    public  interface OPOSScale : IOPOSScale, _IOPOSScaleEvents_Event
    {
    }

    public delegate void _IOPOSScaleEvents_DataEventEventHandler(int Status);

    public delegate void _IOPOSScaleEvents_DirectIOEventEventHandler(int EventNumber, ref int pData, ref string pString);

    public delegate void _IOPOSScaleEvents_ErrorEventEventHandler(int ResultCode, int ResultCodeExtended, int ErrorLocus, ref int pErrorResponse);

    public delegate void _IOPOSScaleEvents_StatusUpdateEventEventHandler(int Data);

    internal sealed partial class _IOPOSScaleEvents_EventProvider
    {
        /// <summary>
        /// The cleanup Dispose runs: every sink still advised is unadvised and the connection point
        /// released. Being a method of this name, not a destructor, it runs only through Dispose.
        /// </summary>
        private void Finalize()
        {
            global::System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint != null) {
                    foreach (_IOPOSScaleEvents_SinkHelper sink in m_aEventSinkHelpers) {
                        m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    }
                    global::System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (global::System.Exception) {
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
    }
}
