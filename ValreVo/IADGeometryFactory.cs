/*
 * Dual COM interface that builds transformations from a 4x4 matrix passed as a SAFEARRAY of
 * doubles.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADGeometryFactory
    [ComVisible(true)]
    [Guid("6A88E6CA-32BD-4ACA-9071-9CB80B0C24EC")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADGeometryFactory interface")]
    public interface IADGeometryFactory
    {
        /// <summary>
        /// The matrix is marshaled by reference as a SAFEARRAY of VT_R8 values; the result is what
        /// IADOccurrences.AddEmptyPart takes to place a part.
        /// </summary>
        [Description("Creates a transformation from the 16 doubles of a 4x4 matrix")]
        [DispId(1)]
        IADTransformation CreateTransform([In, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_R8)] ref Array matrix);
    }
}
