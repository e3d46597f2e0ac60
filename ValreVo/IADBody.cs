using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADBody
    [ComVisible(true)]
    [Guid("20EA2412-0FB9-435C-858D-36979E861BC0")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADBody interface")]
    public interface IADBody
    {
    }
}
