/*
 * Declares two delegate types that take no arguments and return nothing.
 */
#region


#endregion

namespace VALREVEX
{
    public delegate void TabsEventHandler();

    public delegate void UnitSideChangedHandler();
}
