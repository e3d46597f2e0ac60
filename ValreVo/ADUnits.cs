/*
 * COM-visible length-unit constants, of which only AD_UNITLESS is defined.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Enum ADUnits
    [ComVisible(true)]
    [Description("Pre-defined constants that identify a unit of length")]
    public enum ADUnits
    {
        /// <summary>
        /// Value 0, the default of the type.
        /// </summary>
        AD_UNITLESS
    }
}
