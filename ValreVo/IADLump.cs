using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADLump
    [ComVisible(true)]
    [Guid("664FC161-A4AF-477C-BED1-B2A8BE15288E")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADLump interface")]
    public interface IADLump
    {
    }
}
