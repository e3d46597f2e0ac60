using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADSurface
    [ComVisible(true)]
    [Guid("4D995E0F-5CF5-42C4-94E4-45F695092329")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADSurface interface")]
    public interface IADSurface
    {
    }
}
