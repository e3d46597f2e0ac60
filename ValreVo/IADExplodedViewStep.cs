/*
 * Describes one step of an exploded view: its name, its serial number in the step sequence, its
 * description, and the occurrences it moves. For each of those occurrences it gives an initial
 * transform and one transform per segment. Callers pair SegmentCount with SegmentTransformations
 * to walk an occurrence's motion segment by segment.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADExplodedViewStep interface
	[GuidAttribute("93B4CAC6-7CEA-40d6-837C-E434926F28C5")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADExplodedViewStep interface")]
	[ComVisible(true)]
	public interface IADExplodedViewStep
	{
		[DispId((int)1)]
		ADObjectType Type { [Description("Gets the type of this object")] get; }

		[DispId((int)2)]
		string Name { [Description("Gets the name of this exploded view step")] get; }

		[DispId((int)3)]
		IADExplodedView ExplodedView { [Description("Gets the exploded view for this step")] get; }

		/// <summary>
		/// The serial number places this step within the view's sequence of steps.
		/// </summary>
		[DispId((int)4)]
		int SerialNumber { [Description("Gets the serial number of the step in the sequence of steps")] get; }

		[DispId((int)5)]
		IADOccurrences Occurrences { [Description("Gets the occurrences transformed in this step")] get; }

		/// <summary>
		/// The collector holds IADTransformation objects, one per segment for the occurrence. Its
		/// size therefore matches SegmentCount for the same occurrence.
		/// </summary>
		[DispId((int)6)]
		[Description("Gets an IObjectCollector of IADTransformation objects, corresponding to each segment for this occurrence")]
		IObjectCollector SegmentTransformations(
				[In]IADOccurrence occurrence );
				
		[DispId((int)7)]
		[Description("Gets count of the segments for this occurrence")]
		int SegmentCount(
				[In]IADOccurrence occurrence );

		[DispId((int)8)]
		string Description { [Description("Gets the description associated with this step")] get; }
		
		/// <summary>
		/// Gives the occurrence's initial transform, the counterpart to the per-segment transforms
		/// above.
		/// </summary>
		[DispId((int)9)]
		[Description("Gets initial transformaion of the occurrence")]
		IADTransformation InitialTransform(
				[In]IADOccurrence pOccurrence );
	}
}
