/*
 * Describes a topological face of a body through a dual COM interface. It links up to its body,
 * shell and part session, down to its loops, edges and vertices, and to its underlying surface. It
 * can also report bounding extents, classify a point against the face, and build a triangle mesh
 * within a given tolerance. A persistent key and a time stamp support finding the face again and
 * detecting changes.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADFace interface
	[GuidAttribute("9E8E4DF7-4D59-49a5-8A26-4C4B86689176")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADFace interface")]
	[ComVisible(true)]
	public interface IADFace
	{
		[DispId((int)1)]
		ADObjectType Type { [Description("Returns a pre-defined constant that identifies the type of this object.")] get; }

		[DispId((int)2)]
		ADTopologyType TopologyType { [Description("Returns a pre-defined constant that identifies the topology type of this object.")] get; }

		[DispId((int)4)]
		IADPartSession Part { [Description("Get the part session owning the body.")] get; }

		[DispId((int)5)]
		IADBody Body { [Description("Get owning body.")] get; }

		[DispId((int)6)]
		IADShell Shell { [Description("Get owning shell.")] get; }

		[DispId((int)7)]
		IADLoops Loops { [Description("Get all Loops in a Face.")] get; }

		[DispId((int)8)]
		IADEdges Edges { [Description("Get all Edges in a Face.")] get; }

		[DispId((int)9)]
		IADVertices Vertices { [Description("Get all Vertices in a Face.")] get; }

		/// <summary>
		/// Marshalled as a SAFEARRAY of VT_UI1 bytes, the same form IADEdge.Key uses.
		/// </summary>
		[DispId((int)10)]
		System.Array Key { [Description("Gets the Persistent Key property of this face.")] [return: MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_UI1)] get; }

		[DispId((int)11)]
		IADSurface Geometry { [Description("Get the surface geometry associated with this face.")] get; }

		/// <summary>
		/// Both corners come back through out parameters. ppLower receives the minimum corner and
		/// ppUpper the maximum.
		/// </summary>
		[DispId((int)18)]
		[Description("Returns Range Box that denotes the max/min of a 3D box for this face.")]
		void GetExtents(
				out IADPoint ppLower,
				out IADPoint ppUpper );

		/// <summary>
		/// When true, the normal of the surface from Geometry points opposite to the face normal.
		/// Callers must flip it to get the face's own normal.
		/// </summary>
		[DispId((int)19)]
		bool IsSenseReversed { [Description("Returns true if the normal of the Surface is not in the direction of the Face normal.")] get; }

		/// <summary>
		/// The result is an ADEntityPointRelation value describing how the point relates to the
		/// face, not a plain bool.
		/// </summary>
		[DispId((int)20)]
		[Description("Returns true of the input point lies on the face.")]
		ADEntityPointRelation PointOnFace(
				[In]IADPoint pPoint );

		/// <summary>
		/// dSurfaceTol is the largest allowed deviation of a facet from the surface, so a smaller
		/// value gives a finer mesh with more triangles. The mesh comes back as a flat SAFEARRAY of
		/// doubles.
		/// </summary>
		[DispId((int)21)]
		[Description("Returns triangular mesh data for face given the maximum deviation of a facet from the surface")]
		[return: MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_R8)]
		System.Array FacetData(
				[In]double dSurfaceTol );

		/// <summary>
		/// The getter is explicitly marshalled as a 32-bit I4. Store a time stamp and later compare
		/// it with a fresh read to detect modification.
		/// </summary>
		[DispId((int)22)]
		int TimeStamp { [Description("Returns time stamp of this face; the time stamp changes when the face is modified")] [return: MarshalAs(UnmanagedType.I4)] get; }
	}
}
