using System.Runtime.InteropServices;

namespace BICPLib
{
	/// <summary>
	/// The control's outgoing dispatch interface. The Guid is the one that
	/// _DBiCpEvents_EventProvider.Init spells out byte by byte.
	/// </summary>
	[ComImport, Guid("78C9D5DA-50F3-4C3B-8CF5-6F9CEF57CF11"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
	public interface _DBiCpEvents
	{
	}
}
