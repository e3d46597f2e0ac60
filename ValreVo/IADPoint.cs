/*
 * Declares a read-only dual COM interface for a 3D point, with its coordinates exposed as three
 * double properties. Plane roots, extents and camera positions elsewhere hand back points in this
 * form, and no member here changes the coordinates.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADPoint
    [ComVisible(true)]
    [Guid("D823497E-7965-4808-A681-62DE11A420F6")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADPoint interface")]
    public interface IADPoint
    {
        [DispId(1)]
        [Description("Returns the X coordinate of the 3D point.")]
        double X
        {
            get;
        }

        [DispId(2)]
        [Description("Returns the Y coordinate of the 3D point.")]
        double Y
        {
            get;
        }

        [DispId(3)]
        [Description("Returns the Z coordinate of the 3D point.")]
        double Z
        {
            get;
        }

    }
}
