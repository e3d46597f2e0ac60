using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADVertices
    [ComVisible(true)]
    [Guid("B4CA37B3-12FD-4401-B919-FBFEF2A4FAF2")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADVertices interface")]
    public interface IADVertices
    {
    }
}
