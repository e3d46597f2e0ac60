using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADLoops
    [ComVisible(true)]
    [Guid("CE6355CF-C222-46ED-BC85-50C535B7A89F")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADLoops interface")]
    public interface IADLoops
    {
    }
}
