namespace AUDIOGENIELib
{
	public sealed partial class _DAudioGenieEvents_SinkHelper
	{
		// The connection point's cookie for this sink, which unadvising it takes.
		public int m_dwCookie;
	}
}
