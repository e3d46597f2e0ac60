/*
 * Dual COM interface for a collection of design planes, looked up by name or by index.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADDesignPlanes
    [ComVisible(true)]
    [Guid("50910360-1AD0-40BA-82AC-9D113656CF54")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADDesignPlanes interface")]
    public interface IADDesignPlanes
    {
        /// <summary>
        /// DispId 0 makes Item the default member, so late-bound callers can index the collection
        /// directly; the index travels as a VARIANT.
        /// </summary>
        [Description("Given a design plane's name or index, returns the design plane")]
        [DispId(0)]
        IADDesignPlane Item([In, MarshalAs(UnmanagedType.Struct)] object index);
    }
}
