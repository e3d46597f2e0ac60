using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADTeam
    [ComVisible(true)]
    [Guid("BDBDDBC1-E483-432E-B51B-846AA0EA4E0B")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADTeam interface")]
    public interface IADTeam
    {
    }
}
