/*
 * Handler signature for a COM event that passes in one int, N.
 */
using System.Runtime.InteropServices;

namespace VistaNetService
{
	[TypeIdentifier("e8b242b6-0efa-4060-8887-224af20ad3ee", "VistaNetService.IHMonitorEvents_MessageEventHandler")]
	public delegate void IHMonitorEvents_MessageEventHandler([In] int N);
}
