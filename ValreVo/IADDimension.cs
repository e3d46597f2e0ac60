using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADDimension
    [ComVisible(true)]
    [Guid("59185436-695B-49C5-AB0B-1648405CC48A")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADDimension interface")]
    public interface IADDimension
    {
    }
}
