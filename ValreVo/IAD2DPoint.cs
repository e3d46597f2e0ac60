using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IAD2DPoint
    [ComVisible(true)]
    [Guid("CAE09684-21A8-455E-8DEF-D32C8183F135")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IAD2DPoint interface")]
    public interface IAD2DPoint
    {
    }
}
