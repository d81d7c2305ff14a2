/*
 * Sink object for the event interface that stores its advise cookie, starting at zero, for the
 * provider's Unadvise call.
 */
using System.Runtime.InteropServices;

namespace BICPLib
{
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _DBiCpEvents_SinkHelper : _DBiCpEvents
    {
        public int m_dwCookie;
        internal _DBiCpEvents_SinkHelper()
        {
            m_dwCookie = 0;
        }
    }
}
