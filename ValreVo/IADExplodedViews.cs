/*
 * Dual COM collection of an assembly session's exploded views. It offers lookup by unique
 * identifier or index, a count, enumeration, and direct access to the current view.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;
using System.ComponentModel;

namespace ValreVo
{
	// IADExplodedViews interface
	[GuidAttribute("F9713E78-2365-4644-95C4-7DD2193B8E0A")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADExplodedViews interface")]
	[ComVisible(true)]
	public interface IADExplodedViews
	{
		[DispId(unchecked((int)-4))]
		[Description("Returns an enumerator for the collection")]
		IEnumerator GetEnumerator();
		
		/// <summary>
		/// Takes an object, so either an identifier string or a numeric index can be passed as a
		/// VARIANT. Its description names the view's Identifier, not its Name, as the string key.
		/// </summary>
		[DispId((int)0)]
		[Description("Given an exploded view's unique identifier or index, returns the exploded view")]
		IADExplodedView Item(
				object index );

		[DispId((int)1)]
		int Count { [Description("Gets count of exploded views in this collection")] get; }

		[DispId((int)2)]
		DIEnum Enum { [Description("Returns an enumerator for the collection")] get; }

		/// <summary>
		/// Returns the current view directly, so callers need not enumerate the views and test
		/// IsCurrent on each one.
		/// </summary>
		[DispId((int)3)]
		IADExplodedView CurrentExplodedView { [Description("Returns current exploded view in this assembly session.")] get; }
	}
}
