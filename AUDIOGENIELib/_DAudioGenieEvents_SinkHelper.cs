using System.Runtime.InteropServices;

namespace AUDIOGENIELib
{
	// TLBIMP-generated class. Class is public and sealed,
	//   but constructor is internal to avoid users accidentally
	//   creating sink helpers that aren't registered with a Connection Point.
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ClassInterface(ClassInterfaceType.None)]
	public sealed partial class _DAudioGenieEvents_SinkHelper : _DAudioGenieEvents
	{
		internal _DAudioGenieEvents_SinkHelper () 
		{
			// Zero means this sink holds no connection-point cookie yet.
			m_dwCookie = 0;
		}
	} // class _DAudioGenieEvents_SinkHelper
} // namespace AUDIOGENIELib
