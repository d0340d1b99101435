/*
 * Hosts the scale control in a form as a plain .NET component. AttachInterfaces fetches the
 * control's IOPOSScale18 interface into ocx, and CreateSink then hands that same ocx to a
 * connection-point cookie together with a multicaster, so events can only be wired once ocx is
 * set. Calls flow one way: each property and method checks ocx and forwards to the control, and
 * the methods return the control's int results without checking them. Events flow the other way:
 * from the control through the connection point and the multicaster to one RaiseOn method, and
 * from there to the .NET event of the same name. DetachSink undoes the connection the cookie made.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using OposScale_1_9_Lib;
using AxHost = OposStandIns.AxHost;

namespace AxOposScale_1_9_Lib
{
    /// <summary>
    /// Windows Forms host for the scale ActiveX control. Each property and method forwards to the
    /// control's IOPOSScale18 interface, and events coming from the control are re-raised, through
    /// AxOPOSScaleEventMulticaster, as the four .NET events declared below.
    /// </summary>
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{ccb90172-b81e-11d2-ab74-0040054c3719}")]
    [System.ComponentModel.DefaultEvent("DataEvent")]
    public class AxOPOSScale : AxHost
    {
        /// <summary>
        /// Set only by AttachInterfaces; while it is null every member below throws
        /// InvalidActiveXStateException naming itself and whether it was a get, set or call.
        /// </summary>
        private IOPOSScale18 ocx;
        /// <summary>
        /// Kept in a field so it lives as long as the host; it is the object the connection point
        /// calls when the control raises an event, and it turns each such call into a call to one
        /// of the RaiseOn methods below.
        /// </summary>
        private AxOPOSScaleEventMulticaster eventMulticaster;
        /// <summary>
        /// Assigned only when the ConnectionPointCookie constructor returns; if that throws, cookie
        /// keeps its earlier value, null on the first attempt, and DetachSink's Disconnect call
        /// then throws a NullReferenceException that its catch swallows.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;

        #region .ctor
        /// <summary>
        /// The class id of OPOSScaleClass, the same as the ClsidAttribute above.
        /// </summary>
        public AxOPOSScale() : base("ccb90172-b81e-11d2-ab74-0040054c3719")
        {
        }
        #endregion
        #region Properties

        /// <summary>
        /// OpenResult is getter-only, like ResultCode, CtlState, the description and version
        /// properties, DeviceName, MaximumWeight, WeightUnit and CapStatusUpdate; assigning any of
        /// them does not compile.
        /// </summary>
        [System.Runtime.InteropServices.DispId(49)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int OpenResult
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("OpenResult", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.OpenResult;
            }
        }

        /// <summary>
        /// The host caches nothing: every get and set crosses to the control, so a get reports
        /// whatever the control holds at that moment, including changes the control made on its
        /// own.
        /// </summary>
        [System.Runtime.InteropServices.DispId(16)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool DataEventEnabled
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DataEventEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.DataEventEnabled;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DataEventEnabled", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.DataEventEnabled = value;
            }
        }

        [System.Runtime.InteropServices.DispId(17)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool DeviceEnabled
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DeviceEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.DeviceEnabled;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DeviceEnabled", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.DeviceEnabled = value;
            }
        }

        [System.Runtime.InteropServices.DispId(18)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool FreezeEvents
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("FreezeEvents", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.FreezeEvents;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("FreezeEvents", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.FreezeEvents = value;
            }
        }

        [System.Runtime.InteropServices.DispId(22)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ResultCode
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ResultCode", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ResultCode;
            }
        }

        /// <summary>
        /// Exposed as CtlState rather than State, but it reads the control's State property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(24)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int CtlState
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("CtlState", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.State;
            }
        }

        [System.Runtime.InteropServices.DispId(25)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ControlObjectDescription
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ControlObjectDescription", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ControlObjectDescription;
            }
        }

        [System.Runtime.InteropServices.DispId(26)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ControlObjectVersion
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ControlObjectVersion", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ControlObjectVersion;
            }
        }

        [System.Runtime.InteropServices.DispId(27)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ServiceObjectDescription
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ServiceObjectDescription", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ServiceObjectDescription;
            }
        }

        [System.Runtime.InteropServices.DispId(28)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ServiceObjectVersion
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ServiceObjectVersion", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ServiceObjectVersion;
            }
        }

        [System.Runtime.InteropServices.DispId(29)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string DeviceDescription
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DeviceDescription", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.DeviceDescription;
            }
        }

        [System.Runtime.InteropServices.DispId(30)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string DeviceName
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DeviceName", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.DeviceName;
            }
        }

        /// <summary>
        /// Returned as the control's raw int with no conversion here; WeightUnit, also passed
        /// through unchanged, is what gives the number its unit.
        /// </summary>
        [System.Runtime.InteropServices.DispId(57)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int MaximumWeight
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("MaximumWeight", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.MaximumWeight;
            }
        }

        [System.Runtime.InteropServices.DispId(61)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int WeightUnit
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("WeightUnit", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.WeightUnit;
            }
        }

        [System.Runtime.InteropServices.DispId(10)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool AutoDisable
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("AutoDisable", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.AutoDisable;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("AutoDisable", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.AutoDisable = value;
            }
        }

        [System.Runtime.InteropServices.DispId(50)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool AsyncMode
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("AsyncMode", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.AsyncMode;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("AsyncMode", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.AsyncMode = value;
            }
        }

        [System.Runtime.InteropServices.DispId(63)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool CapStatusUpdate
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("CapStatusUpdate", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.CapStatusUpdate;
            }
        }

        /// <summary>
        /// No range check is made here; any int a caller sets is handed to the control unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispId(65)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int StatusNotify
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("StatusNotify", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.StatusNotify;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("StatusNotify", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.StatusNotify = value;
            }
        }
        #endregion
        #region Event Declarations
        public event _IOPOSScaleEvents_DataEventEventHandler DataEvent;
        public event _IOPOSScaleEvents_DirectIOEventEventHandler DirectIOEvent;
        public event _IOPOSScaleEvents_ErrorEventEventHandler ErrorEvent;
        public event _IOPOSScaleEvents_StatusUpdateEventEventHandler StatusUpdateEvent;
        #endregion
        #region Methods
        /// <summary>
        /// A failing claim shows only in the returned code: no method here turns a result code into
        /// an exception, and the only exception they throw is the one for a null ocx. The timeout
        /// is passed through untouched.
        /// </summary>
        public virtual int ClaimDevice(int timeout)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("ClaimDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.ClaimDevice(timeout);
        }

        public virtual int ClearInput()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("ClearInput", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.ClearInput();
        }

        public virtual int Close()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Close", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Close();
        }

        /// <summary>
        /// pData and pString are passed by reference all the way through, so whatever the control
        /// writes into them appears in the caller's variables when the call returns.
        /// </summary>
        public virtual int DirectIO(int command, ref int pData, ref string pString)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectIO", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DirectIO(command, ref pData, ref pString);
        }

        public virtual int Open(string deviceName)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Open", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Open(deviceName);
        }

        /// <summary>
        /// The control's weight parameter is out-only; it is passed by reference here, so callers may
        /// hand in any variable (or a literal) and read the weight from it afterwards.
        /// </summary>
        public virtual int ReadWeight(ref int pWeightData, int timeout)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("ReadWeight", AxHost.ActiveXInvokeKind.MethodInvoke);
            // C# allows a ref parameter to be passed as an out argument; the value the caller put
            // in pWeightData is not an input, because out obliges the callee to assign it, so
            // after the call it holds only what the control wrote.
            return ocx.ReadWeight(out pWeightData, timeout);
        }

        public virtual int ReleaseDevice()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("ReleaseDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.ReleaseDevice();
        }

        /// <summary>
        /// The string is passed by reference, so the caller's variable carries any value in and
        /// receives whatever the control writes back.
        /// </summary>
        public virtual int RetrieveStatistics(ref string pStatisticsBuffer)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("RetrieveStatistics", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.RetrieveStatistics(ref pStatisticsBuffer);
        }

        public virtual int ZeroScale()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("ZeroScale", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.ZeroScale();
        }
        #endregion
        #region Event Hookup Functions
        protected override void CreateSink()
        {
            try
            {
                // The multicaster must exist before the cookie is built, because the cookie hands
                // it to the control's connection point; if the cookie then fails, eventMulticaster
                // stays set but nothing calls it.
                eventMulticaster = new AxOPOSScaleEventMulticaster(this);
                // Any failure is swallowed: the control still works for calls, but raises no events.
                cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(_IOPOSScaleEvents));
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// The cookie is not cleared after Disconnect, so a second DetachSink calls Disconnect on
        /// the same cookie again; any exception from that, or from a null cookie, is swallowed so
        /// teardown goes on.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }

        protected override void AttachInterfaces()
        {
            try
            {
                // If GetOcx or the cast throws, ocx keeps its earlier value, which is null on the
                // first call.
                ocx = (IOPOSScale18)this.GetOcx();
            }
            catch (Exception)
            {
            }
        }
        #endregion
        #region Raise Events
        /// <summary>
        /// The multicaster passes this host as sender. When no handler is subscribed the event is
        /// dropped without error.
        /// </summary>
        internal void RaiseOnDataEvent(object sender, _IOPOSScaleEvents_DataEventEvent e)
        {
            // Multicast invocation runs the handlers in subscription order; an exception thrown by
            // one skips the rest and travels back out through this call into the multicaster.
            if (DataEvent != null) DataEvent(sender, e);
        }

        internal void RaiseOnDirectIOEvent(object sender, _IOPOSScaleEvents_DirectIOEventEvent e)
        {
            // Every handler receives the same e, so with several handlers each sees the writes of
            // those before it and the last write wins: if the first sets pData to 5 and the second
            // to 7, 7 is what the multicaster copies back to the control.
            if (DirectIOEvent != null) DirectIOEvent(sender, e);
        }

        internal void RaiseOnErrorEvent(object sender, _IOPOSScaleEvents_ErrorEventEvent e)
        {
            // As with DirectIOEvent, all handlers share one e; the pErrorResponse left by the last
            // handler that wrote it is the one copied back.
            if (ErrorEvent != null) ErrorEvent(sender, e);
        }

        internal void RaiseOnStatusUpdateEvent(object sender, _IOPOSScaleEvents_StatusUpdateEventEvent e)
        {
            if (StatusUpdateEvent != null) StatusUpdateEvent(sender, e);
        }
        #endregion
    }

    #region _IOPOSScaleEvents_Event Class
    /// <summary>
    /// For a scale the status is the weight, in thousandths of the weight unit.
    /// </summary>
    public class _IOPOSScaleEvents_DataEventEvent
    {
        public int status;

        public _IOPOSScaleEvents_DataEventEvent(int status)
        {
            this.status = status;
        }
    }

    /// <summary>
    /// Handlers may overwrite pData and pString; the multicaster copies both back to the control.
    /// </summary>
    public class _IOPOSScaleEvents_DirectIOEventEvent
    {
        public int eventNumber;

        public int pData;

        public string pString;

        public _IOPOSScaleEvents_DirectIOEventEvent(int eventNumber, int pData, string pString)
        {
            this.eventNumber = eventNumber;
            this.pData = pData;
            this.pString = pString;
        }
    }

    /// <summary>
    /// Only pErrorResponse is copied back to the control after handlers run.
    /// </summary>
    public class _IOPOSScaleEvents_ErrorEventEvent
    {
        public int resultCode;

        public int resultCodeExtended;

        public int errorLocus;

        /// <summary>
        /// Starts as the value the control passed in, so if no handler writes it, the value copied
        /// back is the control's own.
        /// </summary>
        public int pErrorResponse;

        public _IOPOSScaleEvents_ErrorEventEvent(int resultCode, int resultCodeExtended, int errorLocus, int pErrorResponse)
        {
            this.resultCode = resultCode;
            this.resultCodeExtended = resultCodeExtended;
            this.errorLocus = errorLocus;
            this.pErrorResponse = pErrorResponse;
        }
    }

    public class _IOPOSScaleEvents_StatusUpdateEventEvent
    {
        public int data;

        public _IOPOSScaleEvents_StatusUpdateEventEvent(int data)
        {
            this.data = data;
        }
    }
    #endregion

    #region Delegates
    /// <summary>
    /// Inside this namespace these four names mean the delegates declared here, which take a sender
    /// and one event object; the same-named delegates of OposScale_1_9_Lib, brought in by the using
    /// directive, take the raw arguments instead, and a name declared in the enclosing namespace
    /// wins over a using directive.
    /// </summary>
    public delegate void _IOPOSScaleEvents_DataEventEventHandler(object sender, _IOPOSScaleEvents_DataEventEvent e);
    public delegate void _IOPOSScaleEvents_DirectIOEventEventHandler(object sender, _IOPOSScaleEvents_DirectIOEventEvent e);
    public delegate void _IOPOSScaleEvents_ErrorEventEventHandler(object sender, _IOPOSScaleEvents_ErrorEventEvent e);
    public delegate void _IOPOSScaleEvents_StatusUpdateEventEventHandler(object sender, _IOPOSScaleEvents_StatusUpdateEventEvent e);
    #endregion
}
