using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface DIEnum
    [ComVisible(true)]
    [Guid("6ED4AB43-8C4A-46B5-81B2-57A2651DC24E")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("DIEnum interface")]
    public interface DIEnum
    {
    }
}
