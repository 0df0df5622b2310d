/*
 * Wraps one network object from the VistaNet service behind INetwork and keeps the owning Server
 * so that rings it returns are wrapped the same way. Create turns a null COM object into a null
 * wrapper. The constructor caches the ID once, while Signature, FibreDataFormat and the ring
 * members query the COM object on every access. The finalizer releases the COM reference.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;
using VistaNetService;

namespace VALREVEX.Service.Data
{
    internal class Network : INetwork
    {
        private Server m_Server;
        private CH7Network m_H7Network;

        /// <summary>
        /// Runs on the finalizer thread. It releases the runtime-callable wrapper only when one is
        /// held, then drops both references.
        /// </summary>
        ~Network()
        {
            if (m_H7Network != null)
            {
                Marshal.ReleaseComObject(m_H7Network);
            }
            m_H7Network = null;
            m_Server = null;
        }

        /// <summary>
        /// Server.Networks uses this factory for each COM network, so a null COM entry becomes a
        /// null element rather than an exception.
        /// </summary>
        public static INetwork Create(Server server, CH7Network v)
        {
            if (v == null)
            {
                return null;
            }
            return new Network(server, v);
        }

        private Network(Server server, CH7Network H7Network)
        {
            m_Server = server;
            m_H7Network = H7Network;
            // ID is read from COM once and cached here. The other members read the COM object live
            // each time.
            ID = m_H7Network.ID;
        }

        public ulong ID
        {
            get; private set;
        }

        public PathType Type
        {
            get; private set;
        }

        public uint Signature
        {
            get { return m_H7Network.Signature; }
        }

        public FibreFormats FibreDataFormat
        {
            get { return (FibreFormats)m_H7Network.FibreDataFormat; }
        }

        /// <summary>
        /// Builds a new list of new Ring wrappers on every get, each tied to this network's Server.
        /// Any exception from the COM array or the wrapping returns null, not an empty list.
        /// </summary>
        public IList<IRing> Rings
        {
            get
            {
                try
                {
                    var arr = m_H7Network.Rings;
                    return new List<IRing>(arr.Cast<CH7Ring>()
                    .Select(v => Ring.Create(m_Server, v)));
                }
                catch { }
                return null;
            }
        }

        /// <summary>
        /// Asks the COM object for the ring directly and wraps it. A null COM result gives a null
        /// return.
        /// </summary>
        public IRing RingByID(ulong id)
        {
            var v = m_H7Network.RingByID(id);
            if (v != null)
                return Ring.Create(m_Server, v);
            return null;
        }
    }
}
