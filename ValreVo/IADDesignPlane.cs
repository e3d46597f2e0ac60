using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADDesignPlane
    [ComVisible(true)]
    [Guid("C8096094-0641-4D97-B8DD-6E3DCDE52AD3")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADDesignPlane interface")]
    public interface IADDesignPlane
    {
    }
}
