/*
 * Wraps a COM tree node as ITreeNode. ID and NodeID are copied at construction, LeftUnitID and
 * RightUnitID are fetched on first read and cached, and the other values are read live. Units and
 * child tree nodes are wrapped anew on each access with the same Server. The finalizer releases
 * the COM reference.
 */
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;
using VistaNetService;

namespace VALREVEX.Service.Data
{
	class TreeNode : ITreeNode
	{
		#region Fields

		private Server m_Server;
		private CH7TreeNode m_H7TreeNode;
		/// <summary>
		/// These stay null until the first read of the matching ID property; after that, the cached
		/// value is returned even if the COM object changes.
		/// </summary>
		private ulong? m_LeftUnitID = null;
		private ulong? m_RightUnitID = null;

		#endregion

		#region Construction

		private TreeNode(Server server, CH7TreeNode h7TreeNode)
		{
			m_Server = server;
			m_H7TreeNode = h7TreeNode;
			ID = m_H7TreeNode.ID;
			NodeID = m_H7TreeNode.NodeID;
		}

        ~TreeNode()
        {
            if (m_H7TreeNode != null)
            {
                Marshal.ReleaseComObject(m_H7TreeNode);
            }
            m_H7TreeNode = null;
		    m_Server = null;
		}

        public static ITreeNode Create(Server server, VistaNetService.CH7TreeNode v)
		{
			if (v != null)
				return new TreeNode(server, v);
			return null;
		}

		#endregion

		#region ITreeNode Members

		public ulong ID
		{
			get;
			private set;
		}

        public ulong NodeID
        {
            get;
            private set;
        }

        public string Type
		{
			get { return m_H7TreeNode.Type; }
		}

		public uint Signature
		{
			get { return m_H7TreeNode.Signature; }
		}

		public string Alias
		{
			get { return m_H7TreeNode.Alias; }
			set { m_H7TreeNode.Alias = value; }
		}

		public TreeNodeImages Image
		{
			get
			{
				return (TreeNodeImages)m_H7TreeNode.Image;
			}
		}

		public string ShortPathElements
		{
			get
			{
				return m_H7TreeNode.ShortPathElements;
			}
		}

		public IUnit LeftUnit
		{
			get { return Unit.Create(m_Server, m_H7TreeNode.LeftUnit); }
		}

		public ulong LeftUnitID
		{
			get
			{
                if (!m_LeftUnitID.HasValue)
                    m_LeftUnitID = m_H7TreeNode.LeftUnitID;
                return m_LeftUnitID.Value;
			}
		}

		public IUnit RightUnit
		{
			get { return Unit.Create(m_Server, m_H7TreeNode.RightUnit); }
		}

		public ulong RightUnitID
		{
			get
			{
                if (!m_RightUnitID.HasValue)
                    m_RightUnitID = m_H7TreeNode.RightUnitID;
                return m_RightUnitID.Value;
			}
		}

        public IList<ITreeNode> Children
        {
            // The list is rebuilt on each read, with a new wrapper for every child.
            get { return new List<ITreeNode>(m_H7TreeNode.Children.Cast<VistaNetService.CH7TreeNode>().Select(v => Create(m_Server, v))); }
        }

		public ITreeNode SyncChild
		{
			// This is null when the COM node has no sync child, because Create returns null for
			// null.
			get { return Create(m_Server, m_H7TreeNode.SyncChild); }
		}

        public ITreeNode OpticChild
        {
            get { return Create(m_Server, m_H7TreeNode.OpticChild); }
        }

		public ulong AlternateTreeNodeID
		{
			get { return m_H7TreeNode.AlternateTreeNodeID; }
		}

        public bool Level0
        {
            // True only when NodeID decodes as a node path and the COM node reports a spur; the &&
            // skips the HasSpur call for other path types. The fully qualified name separates the
            // Structs type from this class's NodeID property.
            get { return VALREVEX.Service.Structs.NodeID.GetType(NodeID) == PathType.NodePath && m_H7TreeNode.HasSpur; }          
        }
		#endregion
	}
}
