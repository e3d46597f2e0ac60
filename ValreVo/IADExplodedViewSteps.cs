/*
 * Dual COM collection of an exploded view's steps. Steps are found by name or index through the
 * default Item member, counted by Count, and walked with either enumerator.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;
using System.ComponentModel;

namespace ValreVo
{
	// IADExplodedViewSteps interface
	[GuidAttribute("0896C891-8A11-443f-B4C9-7527C0148942")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADExplodedViewSteps interface")]
	[ComVisible(true)]
	public interface IADExplodedViewSteps
	{
		[DispId(unchecked((int)-4))]
		[Description("Returns an enumerator for the collection")]
		IEnumerator GetEnumerator();
		
		/// <summary>
		/// The index is an object, so one member can take either a step name string or a numeric
		/// position. The COM VARIANT carries whichever type the caller passes.
		/// </summary>
		[DispId((int)0)]
		[Description("Given an exploded view step's name or index, returns the exploded view step")]
		IADExplodedViewStep Item(
				object index );

		[DispId((int)1)]
		int Count { [Description("Gets count of exploded view steps in this collection")] get; }

		[DispId((int)2)]
		DIEnum Enum { [Description("Returns an enumerator for the collection")] get; }
	}
}
