/*
 * Declares a read-only dual COM interface for a stored view of a design session. It gives the
 * view's name, orientation transform and screen extents, and the camera and target positions with
 * near and far clipping distances. It also describes the projection: FieldOfView applies to
 * perspective views, where IsPerspective is true, and OrthographicScaleFactor applies to
 * orthographic ones.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADSavedView
    [ComVisible(true)]
    [Guid("360D4250-1EB7-4784-AAA3-4310624A47C0")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADSavedView interface")]
    public interface IADSavedView
    {
        [Description("Gets the type of this object")]
        [DispId(1)]
        ADObjectType Type { get; }

        [Description("Gets the name of this Saved view")]
        [DispId(2)]
        string Name
        {
            get;
        }

        [Description("Gets the design session for this saved view")]
        [DispId(3)]
        IADDesignSession DesignSession
        {
            get;
        }

        [Description("Gets the orientation of this view")]
        [DispId(4)]
        IADTransformation Orientation
        {
            get;
        }

        /// <summary>
        /// Both corners are passed by ref with In and Out, so the call can replace the point
        /// objects the caller supplies. The values are screen coordinates, not model units.
        /// </summary>
        [Description("Gets the extents of the view, in screen co-ordinates")]
        [DispId(5)]
        void GetExtents([In, Out] ref IAD2DPoint pUpperLeft, [In, Out] ref IAD2DPoint pBottomRight);

        [Description("Returns position of the camera for this view, in world coordinate system.")]
        [DispId(6)]
        IADPoint CameraPosition
        {
            get;
        }

        [Description("Returns position of the target that is being looked at by the camera.")]
        [DispId(7)]
        IADPoint TargetPosition
        {
            get;
        }

        /// <summary>
        /// Both clipping distances are measured from CameraPosition.
        /// </summary>
        [Description("Returns distance of near clipping plane of view frustrum from camera")]
        [DispId(8)]
        double NearClippingDistanceFromCamera
        {
            get;
        }

        [Description("Returns distance of far clipping plane of view frustrum from camera")]
        [DispId(9)]
        double FarClippingDistanceFromCamera
        {
            get;
        }

        [Description("Returns true if projection is set to perspective for this view.")]
        [DispId(10)]
        bool IsPerspective
        {
            get;
        }

        /// <summary>
        /// With a factor of 2, a length of 10 model units spans 20 screen pixels.
        /// </summary>
        [Description("Returns the scale factor for the orthographic projection. Scale factor is the ratio of screen pixels/model units.")]
        [DispId(11)]
        double OrthographicScaleFactor
        {
            get;
        }

        [Description("Returns field of view angle for perspective projection.")]
        [DispId(12)]
        double FieldOfView
        {
            get;
        }

    }
}
