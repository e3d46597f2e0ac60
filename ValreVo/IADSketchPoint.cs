using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADSketchPoint
    [ComVisible(true)]
    [Guid("025F0749-19E0-4915-8F60-407AFDC18363")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADSketchPoint interface")]
    public interface IADSketchPoint
    {
    }
}
