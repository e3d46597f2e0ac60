/*
 * Dual COM collection of faces, such as the faces IADEdge.Faces returns for one edge. It offers
 * default lookup by position, a count, two ways to enumerate, and the owning part session.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;
using System.ComponentModel;

namespace ValreVo
{
	// IADFaces interface
	[GuidAttribute("71012787-A91F-4d00-BE8D-F8C0B9958A8C")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADFaces interface")]
	[ComVisible(true)]
	public interface IADFaces
	{
		/// <summary>
		/// Id -4 is the COM new-enum id that For Each loops in automation clients use.
		/// </summary>
		[DispId(unchecked((int)-4))]
		[Description("Returns an enumerator for the collection")]
		IEnumerator GetEnumerator();
		
		/// <summary>
		/// Item has id 0, which makes it the default member, and it takes only an int position. Use
		/// Count to bound the index.
		/// </summary>
		[DispId((int)0)]
		[Description("Given a numerical index into the collection, returns the corresponding face")]
		IADFace Item(
				int index );

		[DispId((int)1)]
		int Count { [Description("Returns the number of faces in this collection")] get; }

		[DispId((int)2)]
		DIEnum Enum { [Description("Returns an enumerator for the collection")] get; }

		[DispId((int)3)]
		IADPartSession Session { [Description("Returns the part session for the collection")] get; }
	}
}
