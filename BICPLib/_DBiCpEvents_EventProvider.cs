/*
 * Manages event connections on a COM object: the constructor only casts the given wrapper to a
 * connection point container, Init finds the connection point and creates the sink list, and
 * Finalize, under a lock on the instance, unadvises each stored sink by its cookie and releases
 * the point.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Collections;

namespace BICPLib
{

    internal sealed partial class _DBiCpEvents_EventProvider : _DBiCpEvents_Event, IDisposable
    {
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Stays null until Init runs; Finalize unadvises the cookie of each entry.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint pCP = null;
            Guid riid = new Guid(new byte[]{
                        218, 213, 201, 120, 243, 80,
                        59, 76, 140, 245, 111, 156,
                        239, 87, 207, 17});
            // A failing HRESULT surfaces as an exception here, so the fields below stay unset.
            m_ConnectionPointContainer.FindConnectionPoint(ref riid, out pCP);
            m_ConnectionPoint = pCP;
            m_aEventSinkHelpers = new ArrayList();
        }
        public _DBiCpEvents_EventProvider(System.Object RCW)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)RCW;
        }

        /// <summary>
        /// Unadvises every sink helper by its cookie and releases the connection point; Init may
        /// never have run, so nothing is held then.
        /// </summary>
        public void Finalize()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) return;
                foreach (_DBiCpEvents_SinkHelper sink in m_aEventSinkHelpers)
                {
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                }
                // Nulling the field makes any later call, including one from Dispose, return at
                // the null check.
                Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
            }
            catch (System.Exception)
            {
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
