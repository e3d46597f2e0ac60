using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADParameters
    [ComVisible(true)]
    [Guid("9D7E42F6-222D-4708-8BC1-288D39A0D38B")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADParameters interface")]
    public interface IADParameters
    {
    }
}
