using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADPartFeature
    [ComVisible(true)]
    [Guid("98FC5431-27D6-453F-BBEF-916B9D805C93")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADPartFeature interface")]
    public interface IADPartFeature
    {
    }
}
