/*
 * Wraps a COM tree node object behind ITreeNode, reading most properties live from it and wrapping
 * any returned units or child nodes through the static Create factories. ID and NodeID are copied
 * once in the constructor, while the left and right unit IDs are fetched on first read and then
 * cached. The finalizer releases the underlying COM reference.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using Enums = VALREVEX.Service.Enums;
using Structs = VALREVEX.Service.Structs;
using VistaNetService;
using VALREVEX.Service;
using System.Runtime.InteropServices;

namespace VALREVEX.Service.Data.COM
{
	class TreeNode : ITreeNode
	{
		private Server m_Server;
		private CH7TreeNode m_H7TreeNode;

		private ulong? m_LeftUnitID = null;
		private ulong? m_RightUnitID = null;

		private TreeNode(Server server, CH7TreeNode h7TreeNode)
		{
			m_Server = server;
			m_H7TreeNode = h7TreeNode;

			this.ID = m_H7TreeNode.ID;
			this.NodeID = m_H7TreeNode.NodeID;
		}

		/// <summary>
		/// Releases the runtime callable wrapper only when the field still holds a real COM object,
		/// then drops both references so nothing else touches the released object.
		/// </summary>
		~TreeNode()
		{
			if (m_H7TreeNode != null && Marshal.IsComObject(m_H7TreeNode))
				Marshal.ReleaseComObject(m_H7TreeNode);
			m_H7TreeNode = null;
			m_Server = null;
		}

		/// <summary>
		/// A null COM node yields null instead of a wrapper, so SyncChild and OpticChild return
		/// null when the COM side has no such child.
		/// </summary>
		public static ITreeNode Create(Server server, CH7TreeNode v)
		{
			if (v == null)
				return null;
			return new TreeNode(server, v);
		}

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

		public Enums.TreeNodeImages Image
		{
			get { return (Enums.TreeNodeImages)m_H7TreeNode.Image; }
		}

		public string ShortPathElements
		{
			get { return m_H7TreeNode.ShortPathElements; }
		}

		public IUnit LeftUnit
		{
			get { return Unit.Create(m_Server, m_H7TreeNode.LeftUnit); }
		}

		public ulong LeftUnitID
		{
			get 
			{
				// Cached after the first read, so later changes to the COM node's left unit are
				// not seen here.
				if (m_LeftUnitID == null)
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
				if (m_RightUnitID == null)
					m_RightUnitID = m_H7TreeNode.RightUnitID;
				return m_RightUnitID.Value;
			}
		}

		public IList<ITreeNode> Children
		{
			get 
			{
				// m_H7TreeNode.Children is returned with a default interface of IEnumerable,
				// therefore its items need to be cast explicitly.
				return new List<ITreeNode>(from CH7TreeNode v in ((System.Collections.IEnumerable)m_H7TreeNode.Children)
											select Create(m_Server, v));
			}
		}

		public ITreeNode SyncChild
		{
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
			// True only when the NodeID's path type is RoadStream and the COM node also reports a
			// spur.
			get { return (Structs.NodeID.GetType(this.NodeID) == Enums.PathType.RoadStream) && m_H7TreeNode.HasSpur; }
		}

		#endregion
	}
}
