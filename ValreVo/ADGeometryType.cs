using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Enum ADGeometryType
    [ComVisible(true)]
    [Description("Pre-defined constants that identify the type of a geometry")]
    public enum ADGeometryType
    {
    }
}
