/*
 * Declares the dual COM interface through which a client reads and edits a part design, extending
 * the shared design-session interface. Appearance values and whole-part feature operations sit
 * alongside collections of sketches, features, bodies, surfaces and 3D sketches. Mesh export comes
 * in two forms. The first is a flat array of coordinates per triangle vertex. The second is an
 * indexed form, where a size query for a configuration pairs with a data call that exchanges face
 * indices, vertex coordinates and, in the Ex pair, normals.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADPartSession
    [ComVisible(true)]
    [Guid("82DFEC3F-AEA5-4733-90D6-620B59F0A97B")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADPartSession interface")]
    public interface IADPartSession : IADDesignSession
    {
        /// <summary>
        /// Marshaled as a SAFEARRAY of doubles (VT_R8). Each triangle takes nine values, three per
        /// vertex, so an array of 18 values describes two triangles.
        /// </summary>
        [Description("Returns triangular mesh data for the active configuration. Safe array contains triplets of (x,y,z) co-ordinates corresponding to triangle vertices")]
        [DispId(1)]
        Array FacetData
        {
            [return: MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_R8)]
            get;
        }

        /// <summary>
        /// Late-bound callers dispatch on the DispId values on every member. Renumbering or reusing
        /// one breaks existing scripts even if the C# name stays the same.
        /// </summary>
        [Description("Sets/Returns the part's Color")]
        [DispId(2)]
        int Color
        {
            get;
            set;
        }

        [Description("Sets/Returns the part's Transparency")]
        [DispId(3)]
        int Transparency
        {
            get;
            set;
        }

        [Description("Sets/Returns the part's Reflectivity")]
        [DispId(4)]
        int Reflectivity
        {
            get;
            set;
        }

        [Description("Returns the features count")]
        [DispId(5)]
        int FeatureCount
        {
            get;
        }

        [Description("Returns the collection of sketches for this design")]
        [DispId(6)]
        IADSketches Sketches
        {
            get;
        }

        [Description("Returns the collection of features in this part")]
        [DispId(7)]
        IADPartFeatures Features
        {
            get;
        }

        [Description("Regenerate All features")]
        [DispId(8)]
        void RegenerateAll();

        [Description("Unsuppress All features")]
        [DispId(9)]
        void UnSuppressAll();

        [Description("Returns the collection of bodies in this part")]
        [DispId(10)]
        IADBodies Bodies
        {
            get;
        }
        [Description("Returns the collection of surfaces in this part")]
        [DispId(11)]
        IADDesignSurfaces DesignSurfaces
        {
            get;
        }

        [Description("Returns the collection of 3D sketches for this design")]
        [DispId(12)]
        IAD3DSketches Sketches3D
        {
            get;
        }

        /// <summary>
        /// Same flat layout as FacetData, but for the configuration passed in rather than the
        /// active one.
        /// </summary>
        [Description("Returns triangular mesh data for the specified Configuration. Safe array contains triplets of (x,y,z) co-ordinates corresponding to triangle vertices")]
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_R8)]
        Array FacetDataForConfiguration([In] IADConfiguration pConfiguration);

        /// <summary>
        /// Reports sizes only. The two by-ref counts describe the index and coordinate arrays that
        /// GetMeshData exchanges for the same configuration, so a caller can query them before
        /// asking for the data.
        /// </summary>
        [DispId(14)]
        [Description("Returns definition of index-based triangular mesh data. pFaceDataSize returns size of index array which contains indices of triangles in mesh and pVertexDataSize returns size of an array which contains co-ordinates of vertices in the mesh.")]
        void GetMeshDefinition([In] IADConfiguration pConfiguration, [In, Out] ref int pFaceDataSize, [In, Out] ref int pVertexDataSize);

        /// <summary>
        /// Both arrays are passed by ref with In and Out, so the call can hand back a replaced
        /// array. Face indices marshal as VT_INT and coordinates as VT_R8. By the indexing rule in
        /// the description, a face entry of 5 puts that point's x, y and z at vertexData[15], [16]
        /// and [17].
        /// </summary>
        [DispId(15)]
        [Description("Returns index-based triangular mesh data. The faceData contains zero-based indices for facets in mesh. vertexData contains (x,y,z) co-ordinates for triplets of points. The x co-ordinate of i th point is at [3*faceData[i]] position in vertex array.")]
        void GetMeshData([In] IADConfiguration pConfiguration, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_INT)] ref Array faceData, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_R8)] ref Array vertexData);

        /// <summary>
        /// Extended size query that also takes minCircularFacets and reports a third count, for the
        /// normal array that GetMeshDataEx exchanges.
        /// </summary>
        [DispId(16)]
        [Description("Returns definition of index-based triangular mesh data. pFaceDataSize returns size of index array which contains indices of triangles in mesh and pVertexDataSize returns size of an array which contains co-ordinates of vertices in the mesh.")]
        void GetMeshDefinitionEx([In] IADConfiguration pConfiguration, [In] int minCircularFacets, [In, Out] ref int pFaceDataSize, [In, Out] ref int pVertexDataSize, [In, Out] ref int pNormalDataSize);

        /// <summary>
        /// Same face and vertex layout as GetMeshData, plus a by-ref normalData array of doubles
        /// (VT_R8) that matches the normal count from GetMeshDefinitionEx.
        /// </summary>
        [DispId(17)]
        [Description("Returns index-based triangular mesh data. The faceData contains zero-based indices for facets in mesh. vertexData contains (x,y,z) co-ordinates for triplets of points. The x co-ordinate of i th point is at [3*faceData[i]] position in vertex array.")]
        void GetMeshDataEx([In] IADConfiguration pConfiguration, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_INT)] ref Array faceData, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_R8)] ref Array vertexData, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_R8)] ref Array normalData);
    }
}
