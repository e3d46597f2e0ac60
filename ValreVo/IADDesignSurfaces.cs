using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADDesignSurfaces
    [ComVisible(true)]
    [Guid("E5319A89-9B35-4A39-9E18-FBD3B89168B6")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADDesignSurfaces interface")]
    public interface IADDesignSurfaces
    {
    }
}
