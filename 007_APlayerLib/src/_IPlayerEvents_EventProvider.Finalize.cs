// Dispose calls Finalize by name, so it is a method of its own rather than a destructor.
#pragma warning disable 0465

using System;
using System.Runtime.InteropServices;

namespace APlayerLib
{
    internal sealed partial class _IPlayerEvents_EventProvider
    {
        /// <summary>
        /// Withdraws every sink still advised and releases the connection point. Like
        /// AxPlayer.DetachSink, teardown never throws: a failure here is swallowed.
        /// </summary>
        private void Finalize()
        {
            lock (this)
            {
                try
                {
                    if (m_ConnectionPoint != null)
                    {
                        foreach (_IPlayerEvents_SinkHelper sink in m_aEventSinkHelpers)
                        {
                            m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                        }
                        Marshal.ReleaseComObject(m_ConnectionPoint);
                    }
                }
                catch (Exception)
                {
                }
                finally
                {
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
        }
    }
}
