/*
 * Handler signature for a COM event that passes in three ints: ConnectionID, ConnectionState and
 * error.
 */
using System.Runtime.InteropServices;

namespace VistaNetService
{
	[TypeIdentifier("e8b242b6-0efa-4060-8887-224af20ad3ee", "VistaNetService.IHC16CommEvents_ModemStateChangedEventHandler")]
	public delegate void IHC16CommEvents_ModemStateChangedEventHandler([In] int ConnectionID, [In] int ConnectionState, [In] int error);
}
