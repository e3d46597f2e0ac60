using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADFolder
    [ComVisible(true)]
    [Guid("1F009413-B1EE-4950-909D-EA10CD8E4714")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADFolder interface")]
    public interface IADFolder
    {
    }
}
