/*
 * Declares the delegate types for the synchro events COM interface, tagged with TypeIdentifier so
 * they match the interop types by GUID and name.
 */
using System.Runtime.InteropServices;

namespace VistaNetService
{
    /// <summary>
    /// The alert text arrives as a BSTR.
    /// </summary>
    [TypeIdentifier("e8b242b6-0efa-4060-8887-224af20ad3ee", "VistaNetService.IH7SynchroEvents_AlertEventHandler")]
    public delegate void IH7SynchroEvents_AlertEventHandler([In, MarshalAs(UnmanagedType.BStr)]string message);

    /// <summary>
    /// The sender is an int and the text is a BSTR.
    /// </summary>
    [TypeIdentifier("e8b242b6-0efa-4060-8887-224af20ad3ee", "VistaNetService.IH7SynchroEvents_ChatMessageEventHandler")]
    public delegate void IH7SynchroEvents_ChatMessageEventHandler([In]int From, [In, MarshalAs(UnmanagedType.BStr)]string Msg);
}
