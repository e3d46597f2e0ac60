using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IAnalyzedSketchData
    [ComVisible(true)]
    [Guid("40827DD3-D06A-4146-9E14-8828F475F588")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IAnalyzedSketchData interface")]
    public interface IAnalyzedSketchData
    {
    }
}
