/*
 * Exposes a COM node through INode, mostly by passing property reads, writes and calls straight to
 * the wrapped object. ID is copied at construction and everything else is read live. Related tree
 * nodes, units and the ring are wrapped anew on each access and share the Server passed at
 * creation. GetMasterNodeID and PutMasterNodeID convert between CbwTieItem sequences and a vector
 * string through SplitVector2 and JoinVector, using four integers per item. The finalizer releases
 * the COM reference.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;
using VALREVEX.Service.Structs;
using VALREVEX.Service.Enums;
using VALREVEX.Extensions;

namespace VALREVEX.Service.Data
{
	class Node : INode
	{
		#region Fields

		private Server m_Server;
		private VistaNetService.CH7Node m_H7Node;
	
		#endregion
		
		#region Construction
		private Node(Server server, VistaNetService.CH7Node h7Node)
		{
			m_Server = server;
			m_H7Node = h7Node;
			ID = m_H7Node.ID;
		}

        ~Node()
        {
            if (m_H7Node != null)
            {
                Marshal.ReleaseComObject(m_H7Node);
            }
            m_H7Node = null;
		    m_Server = null;
		}

        /// <summary>
        /// A null COM node yields null rather than a wrapper, so callers test the result instead of
        /// catching exceptions.
        /// </summary>
        public static INode Create(Server server, VistaNetService.CH7Node v)
		{
			if (v != null)
				return new Node(server, v);
			return null;
		}

		#endregion	

		#region INode Members

		public ulong ID
		{
			get;
			private set;
		}

		public UInt32 Signature
		{
			get { return m_H7Node.Signature; }
		}

        public void SetPosition(int X, int Y, bool IsTie)
        {
            m_H7Node.SetPosition(X, Y, IsTie);
        }

        /// <summary>
        /// TieX and TieY come from the COM node's SysX and SysY, which are separate from the X and
        /// Y positions below.
        /// </summary>
        public Int32 TieX
        {
            get
            {
                return m_H7Node.SysX;
            }
        }

        public Int32 TieY
        {
            get
            {
                return m_H7Node.SysY;
            }
        }

        public Int32 X
        {
            get
            {
                return m_H7Node.X;
            }
        }

        public Int32 Y
        {
            get
            {
                return m_H7Node.Y;
            }
        }
        
        public string Alias
		{
			get { return m_H7Node.Alias; }
			set { m_H7Node.Alias = value; }
		}

        public void GetMasterNodeID(out ulong tieNodeId, out IEnumerable<CbwTieItem> CbwTies)
        {
            String s;
            m_H7Node.GetMasterNodeID(out tieNodeId, out s);
            if (s != null)
            {
                // Entries 0 to 3 of each element map to near side, near port, tie side and tie
                // port. For example, entries 1, 3, 0, 5 give SideNear (PathSide)1, CbwPortNear 3,
                // SideTie (PathSide)0 and CbwPortTie 5. Select is lazy, so the parsing and any
                // conversion error happen when the caller enumerates, and again on each
                // enumeration.
                CbwTies = s.SplitVector2().Select(a => new CbwTieItem()
                {
                    SideNear = (PathSide)Convert.ToInt32(a[0]),
                    CbwPortNear = Convert.ToInt32(a[1]),
                    SideTie = (PathSide)Convert.ToInt32(a[2]),
                    CbwPortTie = Convert.ToInt32(a[3])
                }
                );
            }
            else
            {
                CbwTies = null;
            }
        }

        public void PutMasterNodeID(ulong tieNodeId, IEnumerable<CbwTieItem> CbwTies)
        {
            String s = null;
            if (CbwTies != null)
            {
                // Fields are written in the order GetMasterNodeID reads them back, with enums as
                // their integer values; a null sequence sends null to the COM node.
                s = CbwTies.Select(a => new String[] { Convert.ToInt32(a.SideNear).ToString(), a.CbwPortNear.ToString(), Convert.ToInt32(a.SideTie).ToString(), a.CbwPortTie.ToString() }).JoinVector();
            }
            m_H7Node.PutMasterNodeID(tieNodeId, s);
        }

        public ulong RightNodeID
		{
			get
			{
				return m_H7Node.RightNodeID;
			}
			set
			{
				 m_H7Node.RightNodeID = value; 
			}
		}

		public string IP
		{
			get
			{
				return m_H7Node.IP;
			}
		}

		public ulong LeftStatus
		{
			get
			{
				return m_H7Node.LeftStatus;
			}
		}

		public ulong RightStatus
		{
			get
			{
				return m_H7Node.RightStatus;
			}
		}

		public void ClearAck(int SessionID)
		{
			m_H7Node.ClearAck(SessionID);
		}

		public TreeNodeImages Image
		{
			get
			{
				return (TreeNodeImages)m_H7Node.Image;
			}
		}

        public void ResetServUnit()
        {
            m_H7Node.ResetServUnit();
        }

        public void ResetSuDb()
		{
			m_H7Node.ResetSuDb();
		}

        public ITreeNode RootTreeNode
        {
            get
            {
                // A new wrapper is made on every read, so two reads do not return the same
                // reference.
                return TreeNode.Create(m_Server, m_H7Node.RootTreeNode);
            }
        }

        public ITreeNode TreeNodeByID(ulong id)
        {
            var treeNode = m_H7Node.TreeNodeByID(id);
            if (treeNode != null)
                return TreeNode.Create(m_Server, treeNode);
            return null;
        }

		public IList<IUnit> Units
		{
            // A new list is built from the COM collection on each read, so adding to it or
            // removing from it does not change the node.
            get { return new List<IUnit>(m_H7Node.Units.Cast<VistaNetService.CH7Unit>().Select(v => Unit.Create(m_Server, v))); }
        }

        public IRing Ring
        {
            // Ring.Create returns null when the COM node has no ring.
            get { return VALREVEX.Service.Data.Ring.Create(m_Server, m_H7Node.Ring); }
        }

        #endregion

    }
}
