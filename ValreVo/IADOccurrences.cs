/*
 * Dual COM interface for the child occurrences of an occurrence, to which new empty parts are
 * added.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADOccurrences
    [ComVisible(true)]
    [Guid("1C004DF1-CD73-4EF3-A011-F3CC0A5D2B4E")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADOccurrences interface")]
    public interface IADOccurrences
    {
        /// <summary>
        /// The transformation comes from IADGeometryFactory.CreateTransform; the returned
        /// occurrence's DesignSession gives the new part's session.
        /// </summary>
        [Description("Adds an occurrence of a new empty part, or of a new empty sheet metal part if isSheetMetal is true, placed by the given transformation")]
        [DispId(1)]
        IADOccurrence AddEmptyPart([In] string name, [In] bool isSheetMetal, [In] IADTransformation transformation);
    }
}
