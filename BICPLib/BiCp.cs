using System.Runtime.InteropServices;

namespace BICPLib
{
	/// <summary>
	/// The control's coclass interface: its dispatch interface and its events under one name,
	/// created as BiCpClass.
	/// </summary>
	[ComImport, Guid("F9B877A8-DD44-4E9C-8083-2D1514A6C075"), CoClass(typeof(BiCpClass))]
	public interface BiCp : _DBiCp, _DBiCpEvents_Event
	{
	}
}
