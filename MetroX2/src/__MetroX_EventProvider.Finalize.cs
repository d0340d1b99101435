/*
 * Tears down the provider's connections while holding a lock on it: each sink helper's cookie is
 * unadvised, then the connection point is released and both fields set to null, so a later call
 * does nothing.
 */
#pragma warning disable CS0465 // Finalize here is the method Dispose calls, not a destructor.

using System;
using System.Runtime.InteropServices;
using System.Threading;
namespace MetroX2
{
	internal sealed partial class __MetroX_EventProvider
	{
		/// <summary>
		/// Called by Dispose: unadvises every sink still connected and releases the connection
		/// point.
		/// </summary>
		public void Finalize()
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint != null)
				{
					// With no catch here, an exception from Unadvise ends the loop before the
					// release; the finally still frees the lock.
					foreach (__MetroX_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
					{
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					}
					Marshal.ReleaseComObject(this.m_ConnectionPoint);
					this.m_ConnectionPoint = null;
					this.m_aEventSinkHelpers = null;
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
	}
}
