/*
 * Extends the base session interface for drawing sessions. It adds export methods, each of which
 * writes the drawing to a file path the caller gives, and access to the session's selection
 * filter.
 */
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADDrawingSession interface
	[GuidAttribute("134EA0F1-F368-4c02-AD49-CD4592D53AE4")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[Description("IADDrawingSession interface")]
	[ComVisible(true)]
	public interface IADDrawingSession : IADSession
	{
		/// <summary>
		/// Each export returns nothing, so there is no result to check. A failing HRESULT reaches
		/// .NET callers as an exception instead.
		/// </summary>
		[DispId((int)1)]
		[Description("Exports the drawing session as an Renvonix STEP file at the specified filepath")]
		void ExportSTEP(
				[In]string fileName );

		[DispId((int)2)]
		[Description("Exports the drawing session as a AUTOCAD DWG file at the specified filepath")]
		void ExportDWG(
				[In]string fileName );

		[DispId((int)3)]
		[Description("Exports the drawing session as a AUTOCAD DXF file at the specified filepath")]
		void ExportDXF(
				[In]string fileName );

		/// <summary>
		/// Its description marks this method as obsolete, yet it is still declared with dispatch id
		/// 4. Removing it or reusing that id would change what late-bound callers reach by that id.
		/// </summary>
		[DispId((int)4)]
		[Description("Export the bill of materials as a .csv file at the specified path. This is an obsolete method.")]
		void ExportBOM(
				[In]string fileName );

		/// <summary>
		/// Only a getter is declared. Callers change selection behaviour by setting flags on the
		/// returned object, not by replacing the object.
		/// </summary>
		[DispId((int)5)]
		IADDrawingSelectionFilter SelectionFilter { [Description("Gets the interface to this drawing session's selection filter.")] get; }
	}
}
