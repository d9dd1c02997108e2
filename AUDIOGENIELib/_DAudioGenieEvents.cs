namespace AUDIOGENIELib
{
	using System.Runtime.InteropServices;

	/// <summary>
	/// The control's event interface, IDispatch-only; the GUID is the one
	/// _DAudioGenieEvents_EventProvider.Init looks up the connection point by. No event is
	/// handled in this library, so it declares no members.
	/// </summary>
	[Guid("2FEA55C8-E76B-43FF-8BE6-08430B02D7A2")]
	[TypeLibType(TypeLibTypeFlags.FDispatchable)]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[ComImport]
	public interface _DAudioGenieEvents
	{
	}
}
