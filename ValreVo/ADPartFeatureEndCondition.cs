/*
 * COM-visible constants for the end condition of a part feature; only the blind condition is
 * defined.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Enum ADPartFeatureEndCondition
    [ComVisible(true)]
    [Description("Pre-defined constants that identify the end condition of a part feature")]
    public enum ADPartFeatureEndCondition
    {
        /// <summary>
        /// Value 0, and so also the default of the type.
        /// </summary>
        ADPartEndConditionBlind
    }
}
