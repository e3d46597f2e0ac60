using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADConfiguration
    [ComVisible(true)]
    [Guid("93E58AC1-B3C6-4D81-B322-612AE674FC7A")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADConfiguration interface")]
    public interface IADConfiguration
    {
    }
}
