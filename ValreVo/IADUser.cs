using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADUser
    [ComVisible(true)]
    [Guid("648467B4-56D1-4284-B7FD-BE9307F2F483")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADUser interface")]
    public interface IADUser
    {
    }
}
