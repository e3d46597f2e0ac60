using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IObjectCollector
    [ComVisible(true)]
    [Guid("E4334F48-4A32-4A6F-B581-226CC3485D16")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IObjectCollector interface")]
    public interface IObjectCollector
    {
    }
}
