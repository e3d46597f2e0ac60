/*
 * Declares the callback interface a client implements to receive application events:
 * initialization and termination, sessions opening and closing, changes within a session, and
 * completion of model loading. It is IUnknown-based rather than dual, so calls reach the
 * implementation through its vtable in declaration order. Reordering or inserting members
 * therefore breaks existing callers.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;

namespace ValreVo
{
	// IADEventsCallback interface
	[GuidAttribute("67215708-25CF-484a-B462-8CB7FD341D82")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[Description("Automation event callback interface for Renvonix Design")]
	[ComVisible(true)]
	public interface IADEventsCallback
	{
		[DispId((int)1)]
		[Description("Event notifying that Renvonix Design has been initialized")]
		void OnInitialize();

		[DispId((int)2)]
		[Description("Event notifying that Renvonix Design has been terminated")]
		void OnTerminate();

		[DispId((int)3)]
		[Description("Event notifying that a new top level session has been opened")]
		void OnSessionOpen(
				[In]IADSession pSession );

		[DispId((int)4)]
		[Description("Event notifying that a session has been closed")]
		void OnSessionClose(
				[In]IADSession pSession );

		/// <summary>
		/// Both arrays arrive by reference as SAFEARRAYs. pModifiedItems holds IDispatch objects,
		/// and changeType holds int change codes for the session given in pSession.
		/// </summary>
		[DispId((int)5)]
		[Description("Event notifying that a session has been modified")]
		void OnSessionChange(
				[In]IADSession pSession,
				[In,MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_DISPATCH)]ref System.Array pModifiedItems,
				[In,MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_INT)]ref System.Array changeType );
				
		/// <summary>
		/// This is a separate event from OnSessionOpen. It reports that the model of the given
		/// session has finished loading.
		/// </summary>
		[DispId((int)6)]
		[Description("Event notifying that model is loaded completely")]
		void OnModelLoadComplete(
				[In]IADSession pSession );
	}
}
