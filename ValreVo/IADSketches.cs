/*
 * Dual COM interface for a part's sketches: it finds one by name or index and adds new ones on a
 * plane.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADSketches
    [ComVisible(true)]
    [Guid("0C840366-2A1D-405B-9B3A-5C4CEB2B4AC5")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADSketches interface")]
    public interface IADSketches
    {
        /// <summary>
        /// DispId 0 makes Item the default member; the index is a VARIANT holding either a name or
        /// a number.
        /// </summary>
        [Description("Given a sketch's name or index, returns the sketch")]
        [DispId(0)]
        IADSketch Item([In, MarshalAs(UnmanagedType.Struct)] object index);

        /// <summary>
        /// The plane is passed as IDispatch, so either an IADDesignPlane from
        /// IADDesignSession.DesignPlanes or a planar face object fits.
        /// </summary>
        [Description("Adds a new sketch on the given design plane or planar face of the given occurrence")]
        [DispId(1)]
        IADSketch AddSketch([In] IADOccurrence occurrence, [In, MarshalAs(UnmanagedType.IDispatch)] object plane, [In] string name);
    }
}
