/*
 * Declares a dual COM interface for a planar surface. It adds to the general surface interface the
 * two values that fix a plane: a root point on it, read as an IADPoint, and its normal, read as an
 * IADVector.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADPlane
    [ComVisible(true)]
    [Guid("EB9DB43E-FAD2-4c05-8A3B-36FDAF3570B7")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADPlane interface")]
    public interface IADPlane : IADSurface
    {

        [Description("Gets root point of Plane")]
        [DispId(1)]
        IADPoint RootPoint
        {
            get;
        }

        [Description("Gets Plane normal")]
        [DispId(2)]
        IADVector Normal
        {
            get;
        }

    }
}
