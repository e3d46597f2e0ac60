using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADBodies
    [ComVisible(true)]
    [Guid("EE8D2CFF-43E9-4FD4-ADFD-25A9CFEEF303")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADBodies interface")]
    public interface IADBodies
    {
    }
}
