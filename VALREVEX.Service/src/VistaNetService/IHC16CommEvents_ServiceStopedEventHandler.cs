/*
 * Parameterless handler signature for a COM event, matched by type identity.
 */
using System.Runtime.InteropServices;

namespace VistaNetService
{
	[TypeIdentifier("e8b242b6-0efa-4060-8887-224af20ad3ee", "VistaNetService.IHC16CommEvents_ServiceStopedEventHandler")]
	public delegate void IHC16CommEvents_ServiceStopedEventHandler();
}
