// Stands in for the connection points (IConnectionPointContainer / IConnectionPoint) that the ActiveX
// control objects give their event sinks: the contract the wrappers' ConnectionPointCookie and the
// interop event providers use.
//
// Use: a control-object stand-in derives from StandInEvents (or holds one and forwards the two
// IConnectionPointContainer members to it), constructed on the UI thread with its event interfaces:
//     public MyStandIn() : base(typeof(_IMyEvents)) { }
// and raises an event with
//     Raise<_IMyEvents>(sink => sink.SomeEvent(arg));
// which calls every sink advised on that interface's connection point, later, on the UI thread (the
// SynchronizationContext current at construction), so handlers may touch the forms. A sink that
// does not implement the interface is skipped.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;
using System.Windows.Forms;

namespace OposStandIns
{
    public class StandInEvents : IConnectionPointContainer
    {
        private readonly SynchronizationContext ui;
        private readonly Dictionary<Guid, ConnectionPoint> points = new Dictionary<Guid, ConnectionPoint>();

        public StandInEvents(params Type[] eventInterfaces)
        {
            ui = SynchronizationContext.Current ?? new WindowsFormsSynchronizationContext();
            foreach (Type t in eventInterfaces) points[t.GUID] = new ConnectionPoint(this, t.GUID);
        }

        /// <summary>Posts call(sink) for each sink advised for T to the UI thread.</summary>
        public void Raise<T>(Action<T> call) where T : class
        {
            ConnectionPoint point = points[typeof(T).GUID];
            ui.Post(_ =>
            {
                foreach (T sink in point.Sinks.OfType<T>()) call(sink);
            }, null);
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            throw new NotImplementedException();
        }

        /// <summary>Fails as COM does (an exception in place of CONNECT_E_NOCONNECTION) for an unknown riid.</summary>
        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            ConnectionPoint point;
            if (!points.TryGetValue(riid, out point)) throw new ArgumentException("No connection point for " + riid.ToString("B") + ".");
            ppCP = point;
        }

        private class ConnectionPoint : IConnectionPoint
        {
            private readonly StandInEvents container;
            private readonly Guid iid;
            private readonly Dictionary<int, object> sinks = new Dictionary<int, object>();
            private int lastCookie;

            public ConnectionPoint(StandInEvents container, Guid iid)
            {
                this.container = container;
                this.iid = iid;
            }

            /// <summary>A copy, so sinks may be advised or unadvised while an event runs.</summary>
            public object[] Sinks
            {
                get { lock (sinks) return sinks.Values.ToArray(); }
            }

            public void GetConnectionInterface(out Guid pIID)
            {
                pIID = iid;
            }

            public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
            {
                ppCPC = container;
            }

            public void Advise(object pUnkSink, out int pdwCookie)
            {
                lock (sinks)
                {
                    pdwCookie = ++lastCookie;
                    sinks[pdwCookie] = pUnkSink;
                }
            }

            public void Unadvise(int dwCookie)
            {
                lock (sinks) sinks.Remove(dwCookie);
            }

            public void EnumConnections(out IEnumConnections ppEnum)
            {
                throw new NotImplementedException();
            }
        }
    }
}
