/*
 * Describes a topological edge of a body through a dual COM interface. It links up to its body and
 * part session, across to the faces that share it and to its coedge on a given face, and down to
 * its start and end vertices and its curve geometry. A persistent key and a time stamp let callers
 * find the same edge again and tell whether it has changed.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADEdge interface
	[GuidAttribute("3CBB1377-A7BB-4f01-8948-59CB0D02046A")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADEdge interface")]
	[ComVisible(true)]
	public interface IADEdge
	{
		[DispId((int)1)]
		ADObjectType Type { [Description("Returns a pre-defined constant that identifies the type of this object")] get; }

		[DispId((int)2)]
		ADTopologyType TopologyType { [Description("Returns a pre-defined constant that identifies the topology type of this object")] get; }

		[DispId((int)4)]
		IADPartSession Part { [Description("Get the part session owning the body")] get; }

		[DispId((int)5)]
		IADBody Body { [Description("Get the owning body")] get; }

		[DispId((int)6)]
		IADFaces Faces { [Description("Get all faces sharing this edge")] get; }

		/// <summary>
		/// The face argument chooses which face's coedge is returned. Per its description, only one
		/// coedge is returned for that face.
		/// </summary>
		[DispId((int)7)]
		[Description("Get one Coedge of the Edge on the given face")]
		IADCoedge Coedge(
				[In]IADFace face );

		[DispId((int)8)]
		IADVertex StartVertex { [Description("Gets the start vertex of the edge")] get; }

		[DispId((int)9)]
		IADVertex EndVertex { [Description("Gets the end vertex of the edge")] get; }

		/// <summary>
		/// The key is marshalled as a SAFEARRAY of unsigned bytes, so it arrives in .NET as a
		/// System.Array of bytes.
		/// </summary>
		[DispId((int)10)]
		System.Array Key { [Description("Gets the Persistent Key property of this Edge")] [return: MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_UI1)] get; }

		[DispId((int)11)]
		IADCurve Geometry { [Description("Get the curve geometry associated with this edge")] get; }

		/// <summary>
		/// Both corners come back through out parameters, not a return value. ppLower receives the
		/// minimum corner of the box and ppUpper the maximum.
		/// </summary>
		[DispId((int)12)]
		[Description("Returns Range Box that denotes the max/min of a 3D box for this edge")]
		void GetExtents(
				out IADPoint ppLower,
				out IADPoint ppUpper );

		/// <summary>
		/// When true, the curve from Geometry runs against the edge's direction. Callers tracing
		/// from StartVertex to EndVertex must then walk the curve backward.
		/// </summary>
		[DispId((int)13)]
		bool IsSenseReversed { [Description("Returns true if the direction Geometry is not in the direction of the Edge")] get; }

		/// <summary>
		/// To tell whether the edge was modified, store a time stamp and later compare it with a
		/// fresh read.
		/// </summary>
		[DispId((int)14)]
		int TimeStamp { [Description("Returns time stamp of this edge; the time stamp changes when the edge is modified")] get; }
	}
}
