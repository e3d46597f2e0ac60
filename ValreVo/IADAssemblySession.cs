/*
 * Dual COM interface for an assembly session; it extends IADSession with the top node of the
 * assembly's occurrence tree.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADAssemblySession
    [ComVisible(true)]
    [Guid("D2764922-DF2B-4274-86F2-B54D01447D40")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADAssemblySession interface")]
    public interface IADAssemblySession : IADSession
    {
        [Description("Returns the root occurrence of this assembly")]
        [DispId(1)]
        IADOccurrence RootOccurrence
        {
            // Read-only: parts are placed under the root through its Occurrences collection with
            // AddEmptyPart.
            get;
        }
    }
}
