using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Collections;

namespace AUDIOGENIELib
{
	// TLBIMP-generated class. Class is internal (since it's just used internally).
	internal sealed partial class _DAudioGenieEvents_EventProvider : IDisposable
	{
		// Called to initialize provider.
		private void Init () 
		{
			// First find the CP.
			IConnectionPoint tempConnectionPoint = null;

			Guid	tmpGuid	= new Guid(new byte[] {0xc8, 0x55, 0xea, 0x2f, 0x6b, 0xe7, 0xff, 0x43, 0x8b, 0xe6, 0x08, 0x43, 0x0b, 0x02, 0xd7, 0xa2});
			m_ConnectionPointContainer.FindConnectionPoint (ref tmpGuid, out tempConnectionPoint);

			// Store off CP, and init an arraylist to hold event sinks.
			m_ConnectionPoint	= tempConnectionPoint;
			m_aEventSinkHelpers = new ArrayList ();
		}	// Init

		// Constructor.
		public _DAudioGenieEvents_EventProvider (Object container)
		{
			// Throws InvalidCastException unless the object is a connection point container; the
			// connection point itself is looked up only in Init.
			m_ConnectionPointContainer	= (IConnectionPointContainer)container;
		}	// _DAudioGenieEvents_EventProvider

		public void Dispose ()
		{
			// Runs the finalizer's cleanup now; suppressing finalization afterwards stops the
			// garbage collector from repeating it.
			Finalize ();
			System.GC.SuppressFinalize (this);
		}
	} // class _DAudioGenieEvents_EventProvider
} // namespace AUDIOGENIELib
