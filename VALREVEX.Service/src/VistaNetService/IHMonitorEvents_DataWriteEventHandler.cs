/*
 * Handler signature for a COM event that passes two BSTR strings: port and data.
 */
using System.Runtime.InteropServices;

namespace VistaNetService
{
	[TypeIdentifier("e8b242b6-0efa-4060-8887-224af20ad3ee", "VistaNetService.IHMonitorEvents_DataWriteEventHandler")]
	public delegate void IHMonitorEvents_DataWriteEventHandler([In, MarshalAs(UnmanagedType.BStr)] string port, [In, MarshalAs(UnmanagedType.BStr)] string data);
}
