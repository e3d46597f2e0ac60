/*
 * COM-visible constants for the direction type of a feature; only ADDirectionNone is defined.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Enum ADDirectionType
    [ComVisible(true)]
    [Description("Pre-defined constants that identify the direction type of a feature")]
    public enum ADDirectionType
    {
        /// <summary>
        /// Value 0, and so also the default of the type.
        /// </summary>
        ADDirectionNone
    }
}
