using System;
using System.Runtime.InteropServices;
using VistaNetService;

namespace VALREVEX.Service.Data.COM
{
    /// <summary>
    /// The rest of COM.Monitor: it creates the service's CHMonitor and relays its events; Dispose
    /// unhooks and releases it (also from the finalizer).
    /// </summary>
    public sealed partial class Monitor
    {
        public Monitor()
        {
            m_Monitor = new CHMonitor();
            m_Monitor.Message += _MessageFired;
            m_Monitor.DataRead += _EndpointDataRead;
            m_Monitor.DataWrite += _EndpointDataWrite;
        }

        public void Dispose()
        {
            lock (m_Lock)
            {
                if (m_Monitor != null)
                {
                    m_Monitor.Message -= _MessageFired;
                    m_Monitor.DataRead -= _EndpointDataRead;
                    m_Monitor.DataWrite -= _EndpointDataWrite;
                    if (Marshal.IsComObject(m_Monitor))
                        Marshal.ReleaseComObject(m_Monitor);
                    m_Monitor = null;
                }
            }
            GC.SuppressFinalize(this);
        }
    }
}
