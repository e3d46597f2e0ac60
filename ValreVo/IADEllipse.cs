/*
 * Exposes the defining data of an ellipse curve through an interface that extends the curve
 * interface: the centre, the unit normal of its plane, the major axis length and the ratio of
 * minor to major axis.
 */
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADEllipse interface
	[GuidAttribute("A4D47C2E-5E16-403f-BA59-2F8245D6B151")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADEllipse interface")]
	[ComVisible(true)]
	public interface IADEllipse : IADCurve
	{
		[DispId((int)1)]
		IADPoint Center { [Description("Gets center point of ellipse")] get; }

		[DispId((int)2)]
		IADVector Axis { [Description("Outputs the unit vector perpendicular to the plane of the ellipse")] get; }

		[DispId((int)3)]
		double MajorAxis { [Description("Gets length of major axis")] get; }

		/// <summary>
		/// The minor axis length is MajorAxis times this ratio. For example, a major axis of 10
		/// with a ratio of 0.4 gives a minor axis of 4.
		/// </summary>
		[DispId((int)4)]
		double MinorMajorRatio { [Description("Gets the ratio of minor axis ot the major axis")] get; }
	}
}
