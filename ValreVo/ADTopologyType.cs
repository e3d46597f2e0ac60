using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Enum ADTopologyType
    [ComVisible(true)]
    [Description("Pre-defined constants that identify the topology type of an object")]
    public enum ADTopologyType
    {
    }
}
