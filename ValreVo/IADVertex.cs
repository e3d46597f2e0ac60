using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADVertex
    [ComVisible(true)]
    [Guid("1E20E3C3-69FE-4901-A4FB-586F349F6B5B")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADVertex interface")]
    public interface IADVertex
    {
    }
}
