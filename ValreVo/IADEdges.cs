/*
 * Dual COM collection interface over edges. It offers a default Item lookup by position, a count,
 * two ways to enumerate and the owning part session.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;
using System.ComponentModel;

namespace ValreVo
{
	// IADEdges interface
	[GuidAttribute("5993B2B1-7555-4bd5-951C-9E9D5977717B")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADEdges interface")]
	[ComVisible(true)]
	public interface IADEdges
	{
		/// <summary>
		/// Dispatch id -4 is the COM new-enum id that For Each loops in automation clients rely on.
		/// </summary>
		[DispId(unchecked((int)-4))]
		[Description("Returns an enumerator for the collection")]
		IEnumerator GetEnumerator();
		
		/// <summary>
		/// Id 0 makes Item the default member. The index is an int, so edges are found by position,
		/// not by name; use Count to bound it.
		/// </summary>
		[DispId((int)0)]
		[Description("Given a numerical index into the collection, returns the corresponding Edge")]
		IADEdge Item(
				int index );

		[DispId((int)1)]
		int Count { [Description("Returns the number of Edges in this collection")] get; }

		[DispId((int)2)]
		DIEnum Enum { [Description("Returns an enumerator for the collection")] get; }

		[DispId((int)3)]
		[Description("Returns the part session for the collection")]
		IADPartSession Session { get; }
	}
}
