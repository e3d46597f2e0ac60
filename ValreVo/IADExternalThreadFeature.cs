/*
 * Exposes the data of an external thread feature through an interface that extends the part
 * feature interface: its diameters, its thread length, whether it makes a chamfer on the circular
 * edge, and its callout text in plain and rich-text form.
 */
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADExternalThreadFeature interface
	[GuidAttribute("4293C34F-8D37-4dfe-B410-6BDE754211B4")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADExternalThreadFeature interface")]
	[ComVisible(true)]
	public interface IADExternalThreadFeature : IADPartFeature
	{
		/// <summary>
		/// MajorDiameter is a plain double, while MinorDiameter and ThreadLength come back as
		/// IADParameter objects.
		/// </summary>
		[DispId((int)1)]
		double MajorDiameter { [Description("Returns the major diameter of the external thread feature.")] get; }

		[DispId((int)2)]
		IADParameter MinorDiameter { [Description("Returns the IADParameter which defines the minor diameter of this external thread feature.")] get; }

		[DispId((int)3)]
		IADParameter ThreadLength { [Description("Returns the IADParameter which defines the thread length of this external thread feature.")] get; }

		[DispId((int)4)]
		bool HasEdgeChamfer { [Description("Returns true if the external thread feature is creating a chamfer on the circular edge.")] get; }
		
		/// <summary>
		/// The plain-text callout turns special symbols into regular characters, so it can differ
		/// from the rich text. Use CalloutRTF when the symbols matter.
		/// </summary>
		[DispId((int)5)]
		string Callout { [Description("Returns a plain text string containing the callout for the external thread feature.  If the callout contained one of the special Symbols it will be changed to a regular character.  Use the CalloutRTF property to get the rich text string if needed.")] get; }
		
		[DispId((int)6)]
		string CalloutRTF { [Description("Returns a rich text format string containing the callout for the external thread feature.")] get; }
	}
}
