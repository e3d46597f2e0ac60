/*
 * Declares the dual COM interface for a sketch's collection of dimensions. Callers can look up
 * dimensions by position, count them and enumerate them, and can place new linear, radial or
 * diametric dimensions. Each Place method takes the sketch entity to measure plus an optional
 * dimension argument, and returns the new dimension.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;
using System.ComponentModel;

namespace ValreVo
{
	// IADDimensions interface
	[GuidAttribute("035F84BC-46B0-42de-84E7-713B9CD01F24")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADDimensions interface")]
	[ComVisible(true)]
	public interface IADDimensions
	{
		/// <summary>
		/// Dispatch id -4 is the standard COM new-enum id, which lets For Each loops in automation
		/// clients walk this collection.
		/// </summary>
		[DispId(unchecked((int)-4))]
		[Description("Returns an enumerator for the collection")]
		IEnumerator GetEnumerator();
		
		/// <summary>
		/// Dispatch id 0 makes Item the default member, so late-bound callers can index the
		/// collection directly. The index is an int, so lookup is by position only.
		/// </summary>
		[DispId((int)0)]
		[Description("Given a numerical index into the collection, returns the corresponding Dimension")]
		IADDimension Item(
				int index );

		[DispId((int)1)]
		int Count { [Description("Returns the number of Dimensions this collection")] get; }

		[DispId((int)2)]
		DIEnum Enum { [Description("Returns an enumerator for the collection")] get; }

		[DispId((int)3)]
		IADSketch Sketch { [Description("Returns the parent sketch for the collection")] get; }

		/// <summary>
		/// Because dimension is an optional object, late-bound callers may omit it. An omitted
		/// argument then arrives as a missing VARIANT, not as a value.
		/// </summary>
		[DispId((int)4)]
		[Description("Places a linear dimension between the end points of the line")]
		IADDimension PlaceLinearDimension(
				[In]IADSketchLine pSketchLine,
				[In, Optional]object dimension );

		[DispId((int)5)]
		[Description("Places a radial dimension for Circle/CiruclarArc type figures")]
		IADDimension PlaceRadialDimension(
				[In]IADSketchFigure pSketchFigure,
				[In, Optional]object dimension );

		[DispId((int)6)]
		[Description("Places a diametric dimension")]
		IADDimension PlaceDiametricDimension(
				[In]IADSketchCircle pSketchCircle,
				[In, Optional]object dimension );
	}
}
