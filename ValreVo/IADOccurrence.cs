/*
 * Dual COM interface for one node of an assembly's occurrence tree; each node holds its child
 * occurrences and the design session it refers to.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADOccurrence
    [ComVisible(true)]
    [Guid("7BB7ED85-4A13-4048-A8D7-A69C05447EC4")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADOccurrence interface")]
    public interface IADOccurrence
    {
        /// <summary>
        /// Child nodes live here, and new parts are added under this node through this collection's
        /// AddEmptyPart.
        /// </summary>
        [Description("Returns the collection of occurrences under this occurrence")]
        [DispId(1)]
        IADOccurrences Occurrences
        {
            get;
        }

        /// <summary>
        /// Gives the design session of the referenced part, where its design planes are found.
        /// </summary>
        [Description("Returns the design session referenced by this occurrence")]
        [DispId(2)]
        IADDesignSession DesignSession
        {
            get;
        }
    }
}
