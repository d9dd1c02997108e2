using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace AUDIOGENIELib
{
	internal sealed partial class _DAudioGenieEvents_EventProvider
	{
		// The container the provider was made with, the connection point Init finds in it, and
		// the sink helpers advised on that point.
		private IConnectionPointContainer m_ConnectionPointContainer;
		private IConnectionPoint m_ConnectionPoint;
		private ArrayList m_aEventSinkHelpers;

		// Dispose's cleanup: unadvises each sink helper by its cookie and releases the
		// connection point. Without Init there is no connection point and nothing to release.
		// Dispose calls it by this name, so it is a method and not a destructor.
#pragma warning disable 0465
		public void Finalize ()
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					return;
				foreach (_DAudioGenieEvents_SinkHelper sinkHelper in m_aEventSinkHelpers)
					m_ConnectionPoint.Unadvise (sinkHelper.m_dwCookie);
				m_aEventSinkHelpers.Clear ();
				Marshal.ReleaseComObject (m_ConnectionPoint);
				m_ConnectionPoint = null;
			}
		}
#pragma warning restore 0465
	}
}
