using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Enum ADObjectType
    [ComVisible(true)]
    [Description("Pre-defined constants that identify the type of an object")]
    public enum ADObjectType
    {
    }
}
