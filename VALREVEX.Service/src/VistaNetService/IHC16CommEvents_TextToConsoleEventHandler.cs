/*
 * Handler signature for a COM event that passes one BSTR string, ch.
 */
using System.Runtime.InteropServices;

namespace VistaNetService
{
	[TypeIdentifier("e8b242b6-0efa-4060-8887-224af20ad3ee", "VistaNetService.IHC16CommEvents_TextToConsoleEventHandler")]
	public delegate void IHC16CommEvents_TextToConsoleEventHandler([In, MarshalAs(UnmanagedType.BStr)] string ch);
}
