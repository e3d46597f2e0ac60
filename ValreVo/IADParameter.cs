using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADParameter
    [ComVisible(true)]
    [Guid("4B6ABA17-DC8E-4785-866E-C5B2AD7E9C4B")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADParameter interface")]
    public interface IADParameter
    {
    }
}
