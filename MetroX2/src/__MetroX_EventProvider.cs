/*
 * Manages errToss subscriptions by giving each added handler its own __MetroX_SinkHelper advised
 * on the control's connection point. Removing the last handler unadvises and releases that point.
 * The point is looked up lazily on first subscription and again after release, and add and remove
 * both lock on the provider so the lazy setup and the helper list stay consistent.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Collections;
using System.Threading;
namespace MetroX2
{
	internal sealed partial class __MetroX_EventProvider : __MetroX_Event, IDisposable
	{
		private IConnectionPointContainer m_ConnectionPointContainer;
		private ArrayList m_aEventSinkHelpers;
		private IConnectionPoint m_ConnectionPoint;
		private void Init()
		{
			Guid iID = new Guid(new byte[]
			{
				143,
				32,
				238,
				186,
				58,
				120,
				111,
				73,
				172,
				222,
				252,
				252,
				70,
				10,
				8,
				198
			});
			// Looks up the connection point for the outgoing interface whose id is built above.
			this.m_ConnectionPointContainer.FindConnectionPoint(ref iID, out this.m_ConnectionPoint);
			this.m_aEventSinkHelpers = new ArrayList();
		}
		public void add_errToss(__MetroX_errTossEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__MetroX_SinkHelper sinkHelper = new __MetroX_SinkHelper();
				int dwCookie = 0;
				// Advise returns the cookie that Unadvise needs later, so it is stored on the
				// helper.
				this.m_ConnectionPoint.Advise(sinkHelper, out dwCookie);
				sinkHelper.m_dwCookie = dwCookie;
				sinkHelper.m_errTossDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		public void remove_errToss(__MetroX_errTossEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int i = 0;
					if (0 < count)
					{
						do
						{
							__MetroX_SinkHelper sinkHelper = (__MetroX_SinkHelper)this.m_aEventSinkHelpers[i];
							// Only the first helper whose delegate equals the handler is removed.
							if (sinkHelper.m_errTossDelegate != null && sinkHelper.m_errTossDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(i);
								this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								// count was read before RemoveAt, so a value of 1 means the list
								// just became empty. Clearing both fields makes the next add run
								// Init again.
								if (count <= 1)
								{
									Marshal.ReleaseComObject(this.m_ConnectionPoint);
									this.m_ConnectionPoint = null;
									this.m_aEventSinkHelpers = null;
								}
								break;
							}
							i++;
						}
						while (i < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		public __MetroX_EventProvider(object objInterface)
		{
			this.m_ConnectionPointContainer = (IConnectionPointContainer)objInterface;
		}
		public void Dispose()
		{
			this.Finalize();
			GC.SuppressFinalize(this);
		}
	}
}
