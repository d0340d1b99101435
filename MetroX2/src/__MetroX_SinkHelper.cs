/*
 * The control calls this sink through __MetroX, and errToss passes the VBA ErrObject by reference
 * to the stored handler, doing nothing when none is set.
 */
using VBA;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
namespace MetroX2
{
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class __MetroX_SinkHelper : __MetroX
	{
		public __MetroX_errTossEventHandler m_errTossDelegate;
		public int m_dwCookie;
		public void errToss(ref ErrObject error)
		{
			if (this.m_errTossDelegate != null)
			{
				this.m_errTossDelegate(ref error);
			}
		}
		internal __MetroX_SinkHelper()
		{
			this.m_dwCookie = 0;
			this.m_errTossDelegate = null;
		}
	}
}
