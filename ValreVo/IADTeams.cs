using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADTeams
    [ComVisible(true)]
    [Guid("6685BA2B-7B96-4E2C-A1B7-0625C092F5A8")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADTeams interface")]
    public interface IADTeams
    {
    }
}
