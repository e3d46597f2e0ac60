using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADTargetProxy
    [ComVisible(true)]
    [Guid("9287FA20-FEB8-4194-AB90-3A12449E9047")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADTargetProxy interface")]
    public interface IADTargetProxy
    {
    }
}
