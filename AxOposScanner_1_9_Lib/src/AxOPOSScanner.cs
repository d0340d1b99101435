/*
 * Wraps a COM scanner control in an AxHost-derived class: AttachInterfaces casts the hosted object
 * to IOPOSScanner and stores it in ocx. After that, each property and method forwards straight to
 * ocx, and while ocx is null it throws InvalidActiveXStateException naming itself. Events run the
 * other way: CreateSink connects an AxOPOSScannerEventMulticaster to the control's
 * _IOPOSScannerEvents connection point. The multicaster wraps each callback's arguments in a small
 * argument class and hands it to an internal Raise method that fires the matching public event.
 * For callbacks with ref parameters, the multicaster copies fields the handlers changed back into
 * the ref arguments, so handlers can answer the control. DetachSink later disconnects the cookie
 * that CreateSink made.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using OposScanner_1_9_Lib;
using AxHost = OposStandIns.AxHost;

namespace AxOposScanner_1_9_Lib
{
    /// <summary>
    /// The CLSID in ClsidAttribute and the string passed to the base constructor name the same COM
    /// class and must stay identical. DefaultEvent makes DataEvent the event the designer picks
    /// first.
    /// </summary>
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{ccb90182-b81e-11d2-ab74-0040054c3719}")]
    [System.ComponentModel.DefaultEvent("DataEvent")]
    public class AxOPOSScanner : AxHost
    {
        /// <summary>
        /// Null until AttachInterfaces succeeds, and every member tests it first, so a failed
        /// attach leaves each wrapper member able only to throw InvalidActiveXStateException.
        /// </summary>
        private IOPOSScanner ocx;
        /// <summary>
        /// Created in CreateSink with this wrapper as its parent, so callbacks from the control
        /// reach the Raise methods of this instance.
        /// </summary>
        private AxOPOSScannerEventMulticaster eventMulticaster;
        /// <summary>
        /// Set only when CreateSink gets past the ConnectionPointCookie constructor. DetachSink
        /// calls Disconnect on it, and if it is still null, that method's catch absorbs the
        /// resulting exception.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;
    
        #region .ctor
        /// <summary>
        /// Hands the base host the CLSID string, which must match the ClsidAttribute on the class.
        /// </summary>
        public AxOPOSScanner() : base("ccb90182-b81e-11d2-ab74-0040054c3719")
        {
        }
        #endregion
        #region Properties

        /// <summary>
        /// Read-only, like most properties here. DesignerSerializationVisibility.Hidden keeps the
        /// forms designer from writing these live control values into generated code.
        /// </summary>
        [System.Runtime.InteropServices.DispId(49)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int OpenResult
        {
            get
            {
                // Guard repeated in every member: with no attached control, the exception carries
                // the member name and whether the access was a get, a set or a method call.
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("OpenResult", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.OpenResult;
            }
        }

        [System.Runtime.InteropServices.DispId(13)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string CheckHealthText
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("CheckHealthText", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.CheckHealthText;
            }
        }

        [System.Runtime.InteropServices.DispId(14)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Claimed
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("Claimed", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.Claimed;
            }
        }

        [System.Runtime.InteropServices.DispId(16)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool DataEventEnabled
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DataEventEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.DataEventEnabled;
            }
            // Setters use the same guard but report PropertySet, so the exception tells a failed
            // write from a failed read.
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
                // No value is cached in the wrapper, so each get asks the control again and each
                // set goes straight to it.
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
                // Only forwards the flag; the multicaster below never checks it, so any holding
                // back of callbacks is done by the control itself.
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

        [System.Runtime.InteropServices.DispId(23)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ResultCodeExtended
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ResultCodeExtended", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ResultCodeExtended;
            }
        }

        [System.Runtime.InteropServices.DispId(24)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int CtlState
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("CtlState", AxHost.ActiveXInvokeKind.PropertyGet);
                // Exposes the control's State member under the name CtlState; the getter reads
                // ocx.State, not a member called CtlState.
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

        [System.Runtime.InteropServices.DispId(51)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ScanData
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ScanData", AxHost.ActiveXInvokeKind.PropertyGet);
                // Returned exactly as the control supplies it; the wrapper does no conversion of
                // its own.
                return ocx.ScanData;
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

        [System.Runtime.InteropServices.DispId(11)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int BinaryConversion
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("BinaryConversion", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.BinaryConversion;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("BinaryConversion", AxHost.ActiveXInvokeKind.PropertySet);
                // Any int is passed on unchecked, so any range checking is left to the control.
                ocx.BinaryConversion = value;
            }
        }

        [System.Runtime.InteropServices.DispId(15)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int DataCount
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DataCount", AxHost.ActiveXInvokeKind.PropertyGet);
                // Read-only count supplied by the control; the wrapper keeps no queue or counter
                // of its own.
                return ocx.DataCount;
            }
        }

        [System.Runtime.InteropServices.DispId(50)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool DecodeData
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DecodeData", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.DecodeData;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("DecodeData", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.DecodeData = value;
            }
        }

        [System.Runtime.InteropServices.DispId(52)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ScanDataLabel
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ScanDataLabel", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ScanDataLabel;
            }
        }

        [System.Runtime.InteropServices.DispId(53)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ScanDataType
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ScanDataType", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ScanDataType;
            }
        }

        [System.Runtime.InteropServices.DispId(12)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int CapPowerReporting
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("CapPowerReporting", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.CapPowerReporting;
            }
        }

        [System.Runtime.InteropServices.DispId(20)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int PowerNotify
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("PowerNotify", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.PowerNotify;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("PowerNotify", AxHost.ActiveXInvokeKind.PropertySet);
                // Likewise forwarded without validation of the value.
                ocx.PowerNotify = value;
            }
        }

        [System.Runtime.InteropServices.DispId(21)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int PowerState
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("PowerState", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.PowerState;
            }
        }

        [System.Runtime.InteropServices.DispId(39)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool CapStatisticsReporting
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("CapStatisticsReporting", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.CapStatisticsReporting;
            }
        }

        [System.Runtime.InteropServices.DispId(40)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool CapUpdateStatistics
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("CapUpdateStatistics", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.CapUpdateStatistics;
            }
        }
        #endregion
        #region Event Declarations
        /// <summary>
        /// Public events filled only through the Raise methods below; when nothing is subscribed, a
        /// callback from the control is dropped after the multicaster builds its argument object.
        /// </summary>
        public event _IOPOSScannerEvents_DataEventEventHandler DataEvent;
        public event _IOPOSScannerEvents_DirectIOEventEventHandler DirectIOEvent;
        public event _IOPOSScannerEvents_ErrorEventEventHandler ErrorEvent;
        public event _IOPOSScannerEvents_StatusUpdateEventEventHandler StatusUpdateEvent;
        #endregion
        #region Methods
        /// <summary>
        /// The SO-prefixed methods are plain forwarders to the control's members of the same name;
        /// the wrapper adds only the null guard.
        /// </summary>
        public virtual void SOData(int status)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("SOData", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.SOData(status);
        }

        public virtual void SODirectIO(int eventNumber, ref int pData, ref string pString)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("SODirectIO", AxHost.ActiveXInvokeKind.MethodInvoke);
            // pData and pString are passed by reference, so values the control writes into them
            // reach the caller.
            ocx.SODirectIO(eventNumber, ref pData, ref pString);
        }

        public virtual void SOError(int resultCode, int resultCodeExtended, int errorLocus, ref int pErrorResponse)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("SOError", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.SOError(resultCode, resultCodeExtended, errorLocus, ref pErrorResponse);
        }

        public virtual void SOOutputCompleteDummy(int outputID)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("SOOutputCompleteDummy", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.SOOutputCompleteDummy(outputID);
        }

        public virtual void SOStatusUpdate(int data)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("SOStatusUpdate", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.SOStatusUpdate(data);
        }

        public virtual int SOProcessID()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("SOProcessID", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SOProcessID();
        }

        public virtual int CheckHealth(int level)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("CheckHealth", AxHost.ActiveXInvokeKind.MethodInvoke);
            // The int the control returns is passed back unchanged, as with every int-returning
            // method below.
            return ocx.CheckHealth(level);
        }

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
            // Only forwards to the control: it neither detaches the event sink nor clears ocx, so
            // the wrapper's own fields are unchanged afterwards.
            return ocx.Close();
        }

        public virtual int DirectIO(int command, ref int pData, ref string pString)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectIO", AxHost.ActiveXInvokeKind.MethodInvoke);
            // Both ref arguments round-trip: the caller's values go in, and whatever the control
            // leaves in them comes back.
            return ocx.DirectIO(command, ref pData, ref pString);
        }

        public virtual int Open(string deviceName)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Open", AxHost.ActiveXInvokeKind.MethodInvoke);
            // deviceName goes to the control as is; null or empty strings are not filtered here.
            return ocx.Open(deviceName);
        }

        public virtual int ReleaseDevice()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("ReleaseDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.ReleaseDevice();
        }

        public virtual int ResetStatistics(string statisticsBuffer)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("ResetStatistics", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.ResetStatistics(statisticsBuffer);
        }

        public virtual int RetrieveStatistics(ref string pStatisticsBuffer)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("RetrieveStatistics", AxHost.ActiveXInvokeKind.MethodInvoke);
            // The buffer is passed by ref so the control can replace it and the caller sees the
            // new string.
            return ocx.RetrieveStatistics(ref pStatisticsBuffer);
        }

        public virtual int UpdateStatistics(string statisticsBuffer)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("UpdateStatistics", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.UpdateStatistics(statisticsBuffer);
        }
        #endregion
        #region Event Hookup Functions
        /// <summary>
        /// Builds the sink and subscribes it to the control's _IOPOSScannerEvents connection point
        /// through ocx, so it needs AttachInterfaces to have stored the control first. Any
        /// exception is swallowed; calls into the control still work, but callbacks are not routed
        /// to this wrapper, and cookie may stay null.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                eventMulticaster = new AxOPOSScannerEventMulticaster(this);
                cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(_IOPOSScannerEvents));
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Undoes CreateSink by disconnecting the cookie. All errors are swallowed, including the
        /// one raised when cookie is null because CreateSink never set it. cookie is not reset
        /// afterwards.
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

        /// <summary>
        /// Casts the hosted object to IOPOSScanner. If GetOcx or the cast throws, the catch leaves
        /// ocx null. From then on every property and method fails with InvalidActiveXStateException
        /// rather than this method failing.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                ocx = (IOPOSScanner)this.GetOcx();
            }
            catch (Exception)
            {
            }
        }
        #endregion
        #region Raise Events
        /// <summary>
        /// sender is whatever the multicaster passes, which is the wrapper itself, not the
        /// multicaster. With no subscribers the call does nothing.
        /// </summary>
        internal void RaiseOnDataEvent(object sender, _IOPOSScannerEvents_DataEventEvent e)
        {
            if (DataEvent != null) DataEvent(sender, e);
        }

        internal void RaiseOnDirectIOEvent(object sender, _IOPOSScannerEvents_DirectIOEventEvent e)
        {
            if (DirectIOEvent != null) DirectIOEvent(sender, e);
        }

        internal void RaiseOnErrorEvent(object sender, _IOPOSScannerEvents_ErrorEventEvent e)
        {
            if (ErrorEvent != null) ErrorEvent(sender, e);
        }

        internal void RaiseOnStatusUpdateEvent(object sender, _IOPOSScannerEvents_StatusUpdateEventEvent e)
        {
            if (StatusUpdateEvent != null) StatusUpdateEvent(sender, e);
        }
        #endregion
    }

    #region _IOPOSScannerEvents_Event Class
    /// <summary>
    /// Plain holder for the data callback's single argument, exposed as a public field that
    /// handlers read directly; nothing written to it is sent back.
    /// </summary>
    public class _IOPOSScannerEvents_DataEventEvent
    {
        public int status;

        public _IOPOSScannerEvents_DataEventEvent(int status)
        {
            this.status = status;
        }
    }

    /// <summary>
    /// pData and pString are writable on purpose: the multicaster reads them back after the
    /// handlers run and returns them to the control through its ref parameters.
    /// </summary>
    public class _IOPOSScannerEvents_DirectIOEventEvent
    {
        public int eventNumber;

        public int pData;

        public string pString;

        public _IOPOSScannerEvents_DirectIOEventEvent(int eventNumber, int pData, string pString)
        {
            this.eventNumber = eventNumber;
            this.pData = pData;
            this.pString = pString;
        }
    }

    /// <summary>
    /// Only pErrorResponse is copied back to the control; changes a handler makes to the other
    /// three fields are discarded once the handlers return.
    /// </summary>
    public class _IOPOSScannerEvents_ErrorEventEvent
    {
        public int resultCode;

        public int resultCodeExtended;

        public int errorLocus;

        public int pErrorResponse;

        public _IOPOSScannerEvents_ErrorEventEvent(int resultCode, int resultCodeExtended, int errorLocus, int pErrorResponse)
        {
            this.resultCode = resultCode;
            this.resultCodeExtended = resultCodeExtended;
            this.errorLocus = errorLocus;
            this.pErrorResponse = pErrorResponse;
        }
    }

    /// <summary>
    /// Carries the single int from the control's status callback; as with the data event, nothing
    /// is copied back.
    /// </summary>
    public class _IOPOSScannerEvents_StatusUpdateEventEvent
    {
        public int data;

        public _IOPOSScannerEvents_StatusUpdateEventEvent(int data)
        {
            this.data = data;
        }
    }
    #endregion

    #region Delegates
    /// <summary>
    /// Each signature pairs an object sender with one argument class above, matching exactly what
    /// the Raise methods pass.
    /// </summary>
    public delegate void _IOPOSScannerEvents_DataEventEventHandler(object sender, _IOPOSScannerEvents_DataEventEvent e);
    public delegate void _IOPOSScannerEvents_DirectIOEventEventHandler(object sender, _IOPOSScannerEvents_DirectIOEventEvent e);
    public delegate void _IOPOSScannerEvents_ErrorEventEventHandler(object sender, _IOPOSScannerEvents_ErrorEventEvent e);
    public delegate void _IOPOSScannerEvents_StatusUpdateEventEventHandler(object sender, _IOPOSScannerEvents_StatusUpdateEventEvent e);
    #endregion
    /// <summary>
    /// Receives the control's callbacks through _IOPOSScannerEvents. ClassInterfaceType.None stops
    /// COM interop from generating a class interface, so COM sees this object only through the
    /// interfaces it implements.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxOPOSScannerEventMulticaster : _IOPOSScannerEvents
    {
        /// <summary>
        /// The wrapper whose Raise methods every callback forwards to; fixed at construction and
        /// never changed.
        /// </summary>
        private AxOPOSScanner parent;

        public AxOPOSScannerEventMulticaster(AxOPOSScanner parent)
        {
            this.parent = parent;
        }

        public virtual void DataEvent(int status)
        {
            // Wraps the value and raises it with the wrapper, not this multicaster, as sender.
            _IOPOSScannerEvents_DataEventEvent e = new _IOPOSScannerEvents_DataEventEvent(status);
            parent.RaiseOnDataEvent(parent, e);
        }

        /// <summary>
        /// Copies the ref values into the event object, raises it, then writes the object's fields
        /// back. Example: the control calls with pData 5 and pString "a", and a handler sets
        /// e.pData to 9. The control then sees pData 9, and pString stays "a" because no handler
        /// changed it. With no subscribers, the original values return unchanged.
        /// </summary>
        public virtual void DirectIOEvent(int eventNumber, ref int pData, ref string pString)
        {
            _IOPOSScannerEvents_DirectIOEventEvent e = new _IOPOSScannerEvents_DirectIOEventEvent(eventNumber, pData, pString);
            parent.RaiseOnDirectIOEvent(parent, e);
            // The copy-back must follow the Raise call, because handlers can change the values
            // only through e.
            pData = e.pData;
            pString = e.pString;
        }

        /// <summary>
        /// Same copy-back pattern as DirectIOEvent, limited to pErrorResponse. The control's value
        /// goes in, handlers may overwrite e.pErrorResponse, and whatever the field holds after the
        /// last handler is written to the ref parameter.
        /// </summary>
        public virtual void ErrorEvent(int resultCode, int resultCodeExtended, int errorLocus, ref int pErrorResponse)
        {
            _IOPOSScannerEvents_ErrorEventEvent e = new _IOPOSScannerEvents_ErrorEventEvent(resultCode, resultCodeExtended, errorLocus, pErrorResponse);
            parent.RaiseOnErrorEvent(parent, e);
            pErrorResponse = e.pErrorResponse;
        }

        /// <summary>
        /// No ref parameters, so after raising there is nothing to return to the control.
        /// </summary>
        public virtual void StatusUpdateEvent(int data)
        {
            _IOPOSScannerEvents_StatusUpdateEventEvent e = new _IOPOSScannerEvents_StatusUpdateEventEvent(data);
            parent.RaiseOnStatusUpdateEvent(parent, e);
        }
    }
}
