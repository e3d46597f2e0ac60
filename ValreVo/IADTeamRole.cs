using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADTeamRole
    [ComVisible(true)]
    [Guid("1D0B54D5-465B-4397-93FE-C767F742F9FF")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADTeamRole interface")]
    public interface IADTeamRole
    {
    }
}
