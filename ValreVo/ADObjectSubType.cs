/*
 * COM-visible constants that tell an assembly session from a part session.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Enum ADObjectSubType
    [ComVisible(true)]
    [Description("Pre-defined constants that identify whether a session is a part or assembly session")]
    public enum ADObjectSubType
    {
        /// <summary>
        /// Value 0, which AssemblySession reports as its SessionType.
        /// </summary>
        ADOBJTYPE_ASSEMBLY_SUBTYPE,
        /// <summary>
        /// Value 1, which PartSession reports as its SessionType.
        /// </summary>
        ADOBJTYPE_PART_SUBTYPE
    }
}
