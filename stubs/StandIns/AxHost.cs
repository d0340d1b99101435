// Stands in for System.Windows.Forms.AxHost, the ActiveX hosting that Mono does not implement: the
// members the generated wrappers use. The "ActiveX control" is a class of this assembly.
//
// Use: a wrapper derives from OposStandIns.AxHost (one line `using AxHost = OposStandIns.AxHost;`)
// and passes its class id to the constructor. The public class of this assembly whose [Guid] equals
// that class id is the control object: it is created (Activator) at EndInit; then AttachInterfaces()
// and CreateSink() are called, as AxHost calls them. Dispose calls DetachSink(). The host control itself is invisible at run
// time. ConnectionPointCookie advises a sink on the object's IConnectionPointContainer
// (see StandInEvents for the object side).
using System;
using System.ComponentModel;
using System.Linq;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Windows.Forms;

namespace OposStandIns
{
    public class AxHost : Control, ISupportInitialize
    {
        private readonly Guid clsid;
        private object ocx;

        protected AxHost(string clsid)
        {
            this.clsid = new Guid(clsid);
            Visible = false;
        }

        /// <summary>Stored only; the designers assign it from their resources.</summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public System.Windows.Forms.AxHost.State OcxState { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
            CreateOcx();
        }

        protected object GetOcx()
        {
            return ocx;
        }

        private void CreateOcx()
        {
            if (ocx != null) return;
            Type type = typeof(AxHost).Assembly.GetExportedTypes().FirstOrDefault(t => t.IsClass
                && t.GetCustomAttributes(typeof(GuidAttribute), false).Cast<GuidAttribute>().Any(g => new Guid(g.Value) == clsid));
            if (type == null) throw new InvalidOperationException("No control object stand-in has the class id " + clsid.ToString("B") + ".");
            ocx = Activator.CreateInstance(type);
            AttachInterfaces();
            CreateSink();
        }

        protected virtual void AttachInterfaces()
        {
        }

        protected virtual void CreateSink()
        {
        }

        protected virtual void DetachSink()
        {
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && ocx != null) DetachSink();
            base.Dispose(disposing);
        }

        public enum ActiveXInvokeKind
        {
            MethodInvoke,
            PropertyGet,
            PropertySet
        }

        /// <summary>Thrown by a wrapper member used while the wrapper holds no control object.</summary>
        public class InvalidActiveXStateException : Exception
        {
            public InvalidActiveXStateException(string name, ActiveXInvokeKind kind)
                : base(kind + " of " + name + " needs the control object, which is not there.")
            {
            }
        }

        /// <summary>
        /// One advise of sink on source's connection point for eventInterface (its GUID); Disconnect
        /// unadvises it. Throws as the connection point does when source has none.
        /// </summary>
        public class ConnectionPointCookie
        {
            private IConnectionPoint point;
            private int cookie;

            public ConnectionPointCookie(object source, object sink, Type eventInterface)
            {
                Guid iid = eventInterface.GUID;
                ((IConnectionPointContainer)source).FindConnectionPoint(ref iid, out point);
                point.Advise(sink, out cookie);
            }

            public void Disconnect()
            {
                if (point == null) return;
                point.Unadvise(cookie);
                point = null;
            }
        }
    }
}
