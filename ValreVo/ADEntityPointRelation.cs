using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Enum ADEntityPointRelation
    [ComVisible(true)]
    [Description("Pre-defined constants that tell where a point lies relative to an entity")]
    public enum ADEntityPointRelation
    {
    }
}
