/*
 * Declares a dual COM interface of read-write flags that control which kinds of drawing entity can
 * be selected: views, parts, segments, 2D sketches, vertices, dimensions, annotations and
 * redlines.
 */
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADDrawingSelectionFilter interface
	[GuidAttribute("905490D0-DD47-444c-B503-64764B8ECA2F")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADDrawingSelectionFilter interface")]
	[ComVisible(true)]
	public interface IADDrawingSelectionFilter
	{
		/// <summary>
		/// The flags hold dispatch ids 1 through 8. Late-bound callers that bind by id keep
		/// reaching the same flag only while these numbers stay fixed.
		/// </summary>
		[DispId((int)1)]
		bool Views { [Description("If true, 2D sketches are selectable.")] get; set; }

		[DispId((int)2)]
		bool Parts { [Description("If true, 2D sketches are selectable.")] get; set; }

		[DispId((int)3)]
		bool Segments { [Description("If true, 2D sketches are selectable.")] get; set; }

		[DispId((int)4)]
		bool Sketches2D { [Description("If true, 2D sketches are selectable.")] get; set; }

		[DispId((int)5)]
		bool Vertices { [Description("If true, vertices are selectable.")] get; set; }

		[DispId((int)6)]
		bool Dimensions { [Description("If true, dimensions are selectable.")] get; set; }

		[DispId((int)7)]
		bool Annotations { [Description("If true, annotations are selectable.")] get; set; }

		[DispId((int)8)]
		bool Redlines { [Description("If true, redlines are selectable.")] get; set; }
	}
}
