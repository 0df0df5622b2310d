/*
 * Wraps a CHMonitor, exposing its Signature and forwarding FireMessage to it, and offers message
 * and endpoint read/write events raised through private helpers.
 */
using System;
using VistaNetService;

namespace VALREVEX.Service.Data.COM
{
    public sealed partial class Monitor : IMonitor, IDisposable
    {
        private readonly object m_Lock = new object();

        /// <summary>
        /// Calls Dispose from the finalizer, so Dispose also runs at garbage collection when
        /// callers never disposed the object.
        /// </summary>
        ~Monitor()
        {
            Dispose();
        }

        public event MonitorEvent.MessageHandler MessageFired;
        private void _MessageFired(int N)
        {
            // Raising an event with no subscriber would throw NullReferenceException, so the
            // helpers skip it.
            if (MessageFired != null)
                MessageFired(N);
        }
        public event MonitorEvent.ReadEndpointHandler EndpointDataRead;
        private void _EndpointDataRead(string address, string data)
        {
            if (EndpointDataRead != null)
                EndpointDataRead(address, data);
        }
        public event MonitorEvent.WriteEndpointHandler EndpointDataWrite;
        private void _EndpointDataWrite(string address, string data)
        {
            if (EndpointDataWrite != null)
                EndpointDataWrite(address, data);
        }

        private CHMonitor m_Monitor;

        public uint Signature
        {
            get
            {
                // Before a CHMonitor is set, Signature reads as 0 rather than throwing.
                if (m_Monitor != null)
                    return m_Monitor.Signature;
                return 0;
            }
        }

        public void FireMessage(int N)
        {
            // With no CHMonitor set, the message is dropped silently.
            if (m_Monitor != null)
                m_Monitor.FireMessage(N);
        }
    }
}  // end of namespace VALREVEX.Service.Data.COM
