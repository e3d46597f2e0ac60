/*
 * Exposes the data of a draft feature through a dual COM interface that extends the part feature
 * interface: the angle parameter, the outward flag, the neutral plane and the drafted faces. Every
 * member here is a getter only.
 */
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADDraftFeature interface
	[GuidAttribute("E1032973-2D79-4ff9-8865-802671F47FB8")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADDraftFeature interface")]
	[ComVisible(true)]
	public interface IADDraftFeature : IADPartFeature
	{
		[DispId((int)1)]
		IADParameter DraftAngleParameter { [Description("Returns the angle parameter of how much a given face or faces must be drafted")] get; }

		[DispId((int)2)]
		bool IsOutwardDraft { [Description("Returns True if the draft is to be outward")] get; }

		[DispId((int)3)]
		IADTargetProxy DraftNeutralPlane { [Description("Returns the draft neutral plane")] get; }

		/// <summary>
		/// The drafted faces come back in an IObjectCollector, not in an IADFaces collection.
		/// </summary>
		[DispId((int)4)]
		IObjectCollector DraftFaces { [Description("Returns the faces used for drafting")] get; }
	}
}
