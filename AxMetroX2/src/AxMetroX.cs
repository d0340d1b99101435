using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using MetroX2;
using AxHost = OposStandIns.AxHost;

namespace AxMetroX2
{
    /// <summary>
    /// Windows Forms host for the scanner-programming ActiveX control. Each property and method
    /// forwards to the control, and errToss coming from the control is re-raised as the .NET event
    /// declared below.
    /// </summary>
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{322bddbc-0cf6-11d3-b2b2-006008a34217}")]
    [System.ComponentModel.DefaultEvent("errToss")]
    public class AxMetroX : AxHost
    {
        /// <summary>
        /// The default interface _MetroX carries the methods only; MetroX___v7, the newest of the
        /// versioned interfaces, carries the properties as well, so the host works through it. Set
        /// only by AttachInterfaces; while it is null every member below throws
        /// InvalidActiveXStateException naming itself and whether it was a get, set or call.
        /// </summary>
        private MetroX___v7 ocx;
        private AxMetroXEventMulticaster eventMulticaster;
        private AxHost.ConnectionPointCookie cookie;

        #region .ctor
        /// <summary>
        /// The string passed to the base constructor is the same class id as the ClsidAttribute
        /// above, the Guid of MetroXClass; AxHost uses it to create the control.
        /// </summary>
        public AxMetroX() : base("322bddbc-0cf6-11d3-b2b2-006008a34217")
        {
        }
        #endregion
        #region Properties
        /// <summary>
        /// The setup command the control puts before what it reads and sends.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027072)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string SetupString
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("SetupString", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.SetupString;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("SetupString", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.SetupString = value;
            }
        }

        /// <summary>
        /// The size in bytes of the scanner's configuration map.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027073)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short MapSize
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("MapSize", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.MapSize;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("MapSize", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.MapSize = value;
            }
        }

        /// <summary>
        /// After GetSettings, the configuration read from the scanner; before SendSettings, the
        /// configuration to send.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027074)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ScannerConfig
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ScannerConfig", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ScannerConfig;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ScannerConfig", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.ScannerConfig = value;
            }
        }

        /// <summary>
        /// The number n of the serial port COMn the scanner is on.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027075)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short ComPort
        {
            get
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ComPort", AxHost.ActiveXInvokeKind.PropertyGet);
                return ocx.ComPort;
            }
            set
            {
                if (ocx == null) throw new AxHost.InvalidActiveXStateException("ComPort", AxHost.ActiveXInvokeKind.PropertySet);
                ocx.ComPort = value;
            }
        }
        #endregion
        #region Event Declarations
        /// <summary>
        /// Raised from the control's errToss callback through AxMetroXEventMulticaster; nothing is
        /// raised if the sink failed to connect.
        /// </summary>
        public event __MetroX_errTossEventHandler errToss;
        #endregion
        #region Methods
        /// <summary>
        /// Reads the scanner's configuration into ScannerConfig; false when it could not be read.
        /// </summary>
        public virtual bool GetSettings()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("GetSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.GetSettings();
        }

        public virtual void ResetUI()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("ResetUI", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.ResetUI();
        }

        /// <summary>
        /// Sends ScannerConfig to the scanner; false when it could not be sent.
        /// </summary>
        public virtual bool SendSettings()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("SendSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SendSettings();
        }
        #endregion
        #region Event Hookup Functions
        protected override void CreateSink()
        {
            try
            {
                // Connects the multicaster to the control's __MetroX connection point; the cookie
                // is what DetachSink later disconnects. Any failure here is swallowed, so the
                // control still works for calls but errToss is never raised.
                eventMulticaster = new AxMetroXEventMulticaster(this);
                cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(__MetroX));
            }
            catch (Exception)
            {
            }
        }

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
                // If the cast fails ocx stays null, and every member then throws
                // InvalidActiveXStateException instead of reaching the control.
                ocx = (MetroX___v7)this.GetOcx();
            }
            catch (Exception)
            {
            }
        }
        #endregion
        #region Raise Events
        /// <summary>
        /// Passing the host as sender means handlers see this control, not the multicaster. When no
        /// handler is subscribed the event is dropped without error.
        /// </summary>
        internal void RaiseOnerrToss(object sender, __MetroX_errTossEvent e)
        {
            if (errToss != null) errToss(sender, e);
        }
        #endregion
    }

    #region __MetroX_Event Class
    /// <summary>
    /// Carries the error object of errToss. A handler may replace errObj; the multicaster hands
    /// it back to the control.
    /// </summary>
    public class __MetroX_errTossEvent
    {
        public VBA.ErrObject errObj;

        public __MetroX_errTossEvent(VBA.ErrObject errObj)
        {
            this.errObj = errObj;
        }
    }
    #endregion

    #region Delegates
    public delegate void __MetroX_errTossEventHandler(object sender, __MetroX_errTossEvent e);
    #endregion
}
