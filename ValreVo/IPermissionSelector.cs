using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IPermissionSelector
    [ComVisible(true)]
    [Guid("9E7EC365-827A-416F-9582-C418D0289BC9")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IPermissionSelector interface")]
    public interface IPermissionSelector
    {
    }
}
