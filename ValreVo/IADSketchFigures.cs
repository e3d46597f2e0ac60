/*
 * Dual COM interface that adds rectangles and circles to a sketch in its 2D coordinates.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADSketchFigures
    [ComVisible(true)]
    [Guid("7D5FF3F5-47F5-4C8B-8A60-12675FC43A93")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADSketchFigures interface")]
    public interface IADSketchFigures
    {
        /// <summary>
        /// The two points are opposite corners, so x1,y1 = 0,0 with x2,y2 = 20,10 gives a 20 by 10
        /// rectangle.
        /// </summary>
        [Description("Adds a rectangle given two opposite corners")]
        [DispId(1)]
        void AddRectangle([In] double x1, [In] double y1, [In] double x2, [In] double y2);

        /// <summary>
        /// Center and radius are given in the sketch's coordinates.
        /// </summary>
        [Description("Adds a circle given its center and radius")]
        [DispId(2)]
        void AddCircle([In] double centerX, [In] double centerY, [In] double radius);
    }
}
