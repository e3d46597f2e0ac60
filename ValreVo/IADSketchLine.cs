using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADSketchLine
    [ComVisible(true)]
    [Guid("654041BD-A26B-4F52-AF40-DC42CA22917B")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADSketchLine interface")]
    public interface IADSketchLine
    {
    }
}
