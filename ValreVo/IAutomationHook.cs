/*
 * Dual COM interface a client creates to reach the running application's automation root.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IAutomationHook
    [ComVisible(true)]
    [Guid("04A053E0-1ECE-4926-A233-ED13F808777B")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("The hook through which a client attaches to the running Renvonix Design")]
    public interface IAutomationHook
    {
        /// <summary>
        /// Read-only entry point from which the rest of the automation objects are reached.
        /// </summary>
        [Description("Returns the automation root of the running application")]
        [DispId(1)]
        IADRoot Root
        {
            get;
        }
    }
}
