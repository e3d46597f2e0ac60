/*
 * Represents one exploded view of an assembly through a dual COM interface. It reports its type,
 * name, owning assembly session, automation root, unique identifier and whether it is the current
 * view. It also gives its steps and computes an occurrence's world transform in the exploded
 * state.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADExplodedView interface
	[GuidAttribute("9485DE5F-6F27-4db0-BCAC-22CE8B9F70C7")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADExplodedView interface")]
	[ComVisible(true)]
	public interface IADExplodedView
	{
		[DispId((int)1)]
		ADObjectType Type { [Description("Gets the type of this object")] get; }

		[DispId((int)2)]
		string Name { [Description("Gets the name of this exploded view")] get; }

		[DispId((int)3)]
		IADAssemblySession Session { [Description("Returns the assembly session for this set of exploded views")] get; }

		[DispId((int)4)]
		IADRoot Root { [Description("Returns the automation root")] get; }

		[DispId((int)5)]
		bool IsCurrent { [Description("Return whether the view is a current view")] get; }

		[DispId((int)6)]
		IADExplodedViewSteps ExplodedViewSteps { [Description("Gets the steps created in the exploded view")] get; }

		/// <summary>
		/// IADExplodedViews.Item is described as accepting this Identifier for lookup, not Name.
		/// </summary>
		[DispId((int)7)]
		string Identifier { [Description("Gets the unique identifier for this exploded view")] get; }

		/// <summary>
		/// The returned transform is in world coordinates and reflects the occurrence's exploded
		/// state, not its assembled position.
		/// </summary>
		[DispId((int)8)]
		[Description("Gets the world transform for the occurrence in exploded state")]
		IADTransformation GetTransformForOccurrence(
				[In]IADOccurrence pOccurrence );
	}
}
