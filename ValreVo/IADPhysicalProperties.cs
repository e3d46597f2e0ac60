/*
 * Declares a read-only dual COM interface for measured properties of a design: topology counts,
 * bounding extents, volume, mass, surface area, centre of gravity, inertia data and the material
 * name. Single values are properties. Values with several components come back through out
 * parameters of void methods, so a caller must supply variables to receive each component.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADPhysicalProperties
    [ComVisible(true)]
    [Guid("6CFF68C8-5123-4e2d-AEC0-C01986DF9BE6")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADPhysicalProperties interface")]
    public interface IADPhysicalProperties
    {
        [DispId(1)]
        [Description("Returns the number of parts in design")]
        int PartsCount { get; }

        [DispId(2)]
        [Description("Returns the number of lumps in design")]
        int LumpsCount { get; }

        [DispId(3)]
        [Description("Returns the number of faces in design")]
        int FacesCount { get; }

        [DispId(4)]
        [Description("Returns the number of edges in design")]
        int EdgesCount { get; }

        [DispId(5)]
        [Description("Returns the number of vertices in design")]
        int VerticesCount { get; }

        [DispId(6)]
        [Description("Returns the number of unique parts in design")]
        int UniquePartsCount { get; }

        /// <summary>
        /// The range box arrives as two point objects rather than six numbers. Each corner's
        /// coordinates are then read through the X, Y and Z properties of IADPoint.
        /// </summary>
        [DispId(7)]
        [Description("Returns Range Box that denotes the max/min of a 3D box")]
        void GetExtents(out IADPoint ppLower, out IADPoint ppUpper);


        [DispId(8)]
        [Description("Returns volume of design")]
        double Volume { get; }

        [DispId(9)]
        [Description("Returns the mass of the design")]
        double Mass { get; }

        /// <summary>
        /// Returns three out doubles rather than a point object, unlike GetExtents.
        /// </summary>
        [DispId(10)]
        [Description("Returns the X, Y and Z coordinates of the center of gravity")]
        void GetCenterOfGravity(out double pX, out double pY, out double pZ);

        [DispId(11)]
        [Description("Returns the surface-area of design")]
        double SurfaceArea { get; }

        /// <summary>
        /// The six out parameters list the diagonal terms first (XX, YY, ZZ), then the products in
        /// the order YZ, ZX, XY. Callers binding by position must follow this order.
        /// </summary>
        [DispId(12)]
        [Description("Returns the XX, YY, ZZ, YZ, ZX, XY values of the moment of inertia")]
        void GetMomentsOfInertia(out double pXX, out double pYY, out double pZZ, out double pYZ, out double pZX, out double pXY);

        [DispId(13)]
        [Description("Returns the principal moments of inertia")]
        void GetPrincipalMomentsOfInertia(out double pM1, out double pM2, out double pM3);

        /// <summary>
        /// Each principal axis comes back as three out components, in the same X, Y, Z order as
        /// GetCenterOfGravity.
        /// </summary>
        [DispId(14)]
        [Description("Returns the orientation of the first principal axis")]
        void GetPrincipalAxis1(out double pX, out double pY, out double pZ);

        [DispId(15)]
        [Description("Returns the orientation of the second principal axis")]
        void GetPrincipalAxis2(out double pX, out double pY, out double pZ);

        [DispId(16)]
        [Description("Returns the orientation of the third principal axis")]
        void GetPrincipalAxis3(out double pX, out double pY, out double pZ);

        [DispId(17)]
        [Description("Returns name of the material used for the design")]
        string Material
        {
            get;
        }

    }
}
