using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADCurve
    [ComVisible(true)]
    [Guid("DCB0E191-C3AE-42C3-8A7C-7045BAA0CC9F")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADCurve interface")]
    public interface IADCurve
    {
    }
}
