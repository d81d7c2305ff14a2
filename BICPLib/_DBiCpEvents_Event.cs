using System.Runtime.InteropServices;

namespace BICPLib
{
	/// <summary>
	/// The managed event view of _DBiCpEvents; the runtime hands its events to
	/// _DBiCpEvents_EventProvider.
	/// </summary>
	[ComEventInterface(typeof(_DBiCpEvents), typeof(_DBiCpEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface _DBiCpEvents_Event
	{
	}
}
