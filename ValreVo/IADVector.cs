using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADVector
    [ComVisible(true)]
    [Guid("1E700DAB-694F-4970-A822-4D043A73F1B3")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADVector interface")]
    public interface IADVector
    {
    }
}
