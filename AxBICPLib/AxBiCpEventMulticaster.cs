/*
 * Implements the _DBiCpEvents COM interface for an AxBiCp control and keeps a reference to it.
 */
namespace AxBICPLib {
	using System.Runtime.InteropServices;
	using System.Windows.Forms;
	/// <summary>
	/// ClassInterfaceType.None makes COM see only the implemented interfaces, with no generated
	/// class interface.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxBiCpEventMulticaster : BICPLib._DBiCpEvents {
		
		private AxBiCp parent;
		
		public AxBiCpEventMulticaster(AxBiCp parent) {
			this.parent = parent;
		}
	}
}
