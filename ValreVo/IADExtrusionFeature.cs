/*
 * Exposes an extrusion feature through an interface that extends the part feature interface. It
 * reports whether the extrusion is a cutout, its source sketch, its depth and draft parameters,
 * and its end condition. Direction is given as a target proxy, a vector, a reversal flag and a
 * direction type. IsOutwardDraft is the only member with a setter.
 */
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADExtrusionFeature interface
	[GuidAttribute("2DB974D2-B951-425e-9210-85DA8789A49A")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADExtrusionFeature interface")]
	[ComVisible(true)]
	public interface IADExtrusionFeature : IADPartFeature
	{
		[DispId((int)1)]
		bool IsCutout { [Description("Returns True if extrusion is a cutout")] get; }

		[DispId((int)2)]
		IADSketch Sketch { [Description("Returns the sketch used to create extrusion")] get; }

		/// <summary>
		/// Per its description, this parameter is valid only for blind and mid-plane end
		/// conditions. Check EndConditionType before relying on it.
		/// </summary>
		[DispId((int)3)]
		IADParameter DepthParameter { [Description("Returns the parameter driving the extrusion depth (valid only for blind and mid-plane end conditions)")] get; }

		/// <summary>
		/// Per its description, this returns a parameter only when the feature has a draft. Callers
		/// should handle a missing result.
		/// </summary>
		[DispId((int)4)]
		IADParameter DraftParameter { [Description("Returns the parameter driving the draft angle if it exists")] get; }

		[DispId((int)5)]
		bool IsOutwardDraft { [Description("Gets/sets if draft is outward or not")] get; set; }

		/// <summary>
		/// EndCondition gives the end target as a proxy, and EndConditionType gives the kind of end
		/// condition. Read the two together.
		/// </summary>
		[DispId((int)6)]
		IADTargetProxy EndCondition { [Description("Gets the end condition information")] get; }

		[DispId((int)7)]
		ADPartFeatureEndCondition EndConditionType { [Description("Gets the end conditon type")] get; }

		[DispId((int)8)]
		IADTargetProxy Direction { [Description("Gets the direction proxy with Occurrence and direction object(edge/Axis)")] get; }

		[DispId((int)9)]
		IADVector DirectionVector { [Description("Gets the direction vector")] get; }

		[DispId((int)10)]
		bool IsDirectionReversed { [Description("Gets if direction is reverse")] get; }

		[DispId((int)11)]
		ADDirectionType DirectionType { [Description("Gets the direction type used for creating this extrusion")] get; }

		/// <summary>
		/// Per its description, this is the To Geometry offset distance, meaningful only when such
		/// an offset exists.
		/// </summary>
		[DispId((int)12)]
		double ToGeometryOffset { [Description("Returns the distance of the To Geometry Offset if it exists")] get; }
	}
}
