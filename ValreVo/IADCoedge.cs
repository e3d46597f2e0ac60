using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADCoedge
    [ComVisible(true)]
    [Guid("334A651F-9253-41CD-B687-AAC0BA10B855")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADCoedge interface")]
    public interface IADCoedge
    {
    }
}
