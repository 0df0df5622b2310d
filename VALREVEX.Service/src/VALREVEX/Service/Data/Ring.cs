/*
 * Wraps a COM ring as IRing. ID is copied once at construction, while Signature, Alias and the
 * system positions are read live. Nodes are wrapped as Node objects that share this ring's Server.
 * The finalizer releases the COM reference.
 */
#region Using Directives

using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;

using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;
using VistaNetService;

#endregion

namespace VALREVEX.Service.Data
{
	class Ring : IRing
	{
		#region Fields

		private Server m_Server;
		private CH7Ring m_H7Ring;
	
		#endregion	

		#region Construction
		private Ring(Server server, VistaNetService.CH7Ring h7Ring)
		{
			m_Server = server;
			m_H7Ring = h7Ring;
			ID = m_H7Ring.ID;
		}

		~Ring()
		{
		    if (m_H7Ring != null)
		    {
		        Marshal.ReleaseComObject(m_H7Ring);
		    }
		    m_H7Ring = null;
		    m_Server = null;
		}

		public static IRing Create(Server server, VistaNetService.CH7Ring v)
		{
			if (v != null)
				return new Ring(server, v);
			return null;
		}

		#endregion	

		#region IRing Members

		public ulong ID
		{
			get;
			private set;
		}

		public UInt32 Signature
		{
            get { return m_H7Ring.Signature; }
		}

		public string Alias
		{
            get { return m_H7Ring.Alias; }
			set { m_H7Ring.Alias = value; }
		}

        public void SetPositions(int SysX, int SysY)
		{
            // Both coordinates are narrowed to short; in an unchecked context a value outside
            // -32768..32767 wraps, so 40000 becomes -25536.
            m_H7Ring.SetPositions((short)SysX, (short)SysY);
		}

		public Int32 SysX
		{
            get { return m_H7Ring.SysX; }
		}

        public int SysY
        {
            get { return m_H7Ring.SysY; }
        }

		public IList<INode> Nodes
		{
			get
			{
                // The cast throws InvalidCastException if the returned collection does not support
                // IH7Nodes.
                var h7Nodes = (VistaNetService.IH7Nodes)m_H7Ring.Nodes;
				// The list is rebuilt on every read, and each element is a new Node wrapper.
				return new List<INode>(h7Nodes.Cast<CH7Node>().Select(v => Node.Create(m_Server, v)));
			}
		}

		public INode NodeByID(ulong id)
		{
            var node = m_H7Ring.NodeByID(id);
            // An unknown id gives null rather than a wrapper.
            if (node != null)
                return Node.Create(m_Server, node);
            return null;
		}

		#endregion
	}
}
