/*
 * Exposes the same defining data as a full ellipse for an elliptical arc curve, plus its start and
 * end points. The interface is dual COM and extends the curve interface.
 */
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADEllipticalArc interface
	[GuidAttribute("01EE5FAC-C570-4563-9C50-22A0EA76B96D")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADEllipticalArc interface")]
	[ComVisible(true)]
	public interface IADEllipticalArc : IADCurve
	{
		[DispId((int)1)]
		IADPoint Center { [Description("Gets the center point of the Elliptical Arc")] get; }

		[DispId((int)2)]
		IADVector Axis { [Description("Outputs the unit vector perpendicular to the plane of the Elliptical Arc")] get; }

		[DispId((int)3)]
		double MajorAxis { [Description("Gets length of major axis")] get; }

		/// <summary>
		/// As for a full ellipse, the minor length is MajorAxis times this ratio. For example, 8
		/// with a ratio of 0.5 gives 4.
		/// </summary>
		[DispId((int)4)]
		double MinorMajorRatio { [Description("Gets the ratio of the minor axis to the major axis")] get; }

		[DispId((int)5)]
		IADPoint Start { [Description("Returns start point")] get; }

		[DispId((int)6)]
		IADPoint End { [Description("Returns end point")] get; }
	}
}
