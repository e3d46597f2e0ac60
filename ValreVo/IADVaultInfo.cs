using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADVaultInfo
    [ComVisible(true)]
    [Guid("6DC233FB-2D16-4371-A252-3BE8E751D54F")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADVaultInfo interface")]
    public interface IADVaultInfo
    {
    }
}
