using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADTransformation
    [ComVisible(true)]
    [Guid("44784C87-376C-4FF1-9926-9F8F29ECB5D5")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADTransformation interface")]
    public interface IADTransformation
    {
    }
}
