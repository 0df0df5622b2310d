/*
 * Describes one datapoint of a COM object as an IUnknown-based interface embedded by type
 * identity, with strings marshalled as BSTR. The member order defines the COM vtable slots, so
 * reordering or inserting members would call the wrong methods. The get_ methods marked
 * SpecialName are parameterised property getters, and the indexer is exposed as Value with a
 * default index of 0.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace VistaNetService
{
    [ComImport, TypeIdentifier, Guid("92D90033-10AE-418E-80D1-4EA118D52DD7"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IH7Datapoint
    {
        string Name { [return: MarshalAs(UnmanagedType.BStr)] get; }
        [IndexerName("Value")] string this[[In] int Index = 0] { [return: MarshalAs(UnmanagedType.BStr)] get; }
        int Type { get; }
        string AllowedValues { [return: MarshalAs(UnmanagedType.BStr)] get; }
        string Units { [return: MarshalAs(UnmanagedType.BStr)] get; }
        ushort NumberOfItems { get; }
        string Description { [return: MarshalAs(UnmanagedType.BStr)] get; }
        byte Access { get; }
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        string get_AllowedValueDescription([In] int ValueIndex);
        string InitDpName { [return: MarshalAs(UnmanagedType.BStr)] get; }
        [SpecialName]
        int get_ValueStatus([In, MarshalAs(UnmanagedType.BStr)] string Val);
        [SpecialName]
        byte get_ValueTag([In, MarshalAs(UnmanagedType.BStr)] string Value);
        string AllowedTags { [return: MarshalAs(UnmanagedType.BStr)] get; }
        bool UsedForTraffic { get; }
    }
}
