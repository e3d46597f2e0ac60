/*
 * Dual COM interface for a design session; it extends IADSession with its collection of design
 * planes.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADDesignSession
    [ComVisible(true)]
    [Guid("8F749424-BD2E-4852-864B-60121839D2D5")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADDesignSession interface")]
    public interface IADDesignSession : IADSession
    {
        /// <summary>
        /// A plane found here can be the plane argument of IADSketches.AddSketch.
        /// </summary>
        [Description("Returns the collection of design planes for this design")]
        [DispId(1)]
        IADDesignPlanes DesignPlanes
        {
            // Read-only.
            get;
        }
    }
}
