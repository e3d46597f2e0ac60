// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System.Runtime.InteropServices;
using ValreVo;

namespace Renvonix
{
    /// <summary>
    /// The hook that CreateObject("ValreVo.AutomationHook") makes; every hook attaches to the one
    /// running application of this process.
    /// </summary>
    [ComVisible(true)]
    [ProgId("ValreVo.AutomationHook")]
    public class AutomationHook : IAutomationHook
    {
        internal static readonly Root Running = new Root();

        public IADRoot Root => Running;
    }
}
