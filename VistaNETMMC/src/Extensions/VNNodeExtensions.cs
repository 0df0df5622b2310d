// VNNodeExtensions.cs
using System;
using System.Collections.Generic;
using Lextm.SharpSnmpLib;
using VALREVEX.Extensions;
using VALREVEX.Service;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Data;
using VALREVEX.Service.Structs;
using Microsoft.ManagementConsole;


namespace Microsoft.ManagementConsole.VistaNET.Extensions
{
	/// <summary>
	/// Useful extensions for the <see cref="VNNode" /> class
	/// </summary>
	public static class VNNodeExtensions
	{
		/// <summary>
		/// Performs a search in the sub-tree of <paramref name="value" /> for a node (including itself) with the provided <paramref name="treenode" />.
		/// </summary>
		/// <param name="value"><see cref="VNNode" /> from which the search begins (chain to child).</param>
		/// <param name="treenode">VALREVEX.Service.Structs.TreeNode to match.</param>
		/// <returns>Returns the matching <see cref="VNNode" />, or null if no match is found.</returns>
		public static VNNode NodeByTreeNode(this VNNode value, TreeNode treenode)
		{
			if (value == null)
				throw new ArgumentNullException("value");

			if (treenode == null)
                throw new ArgumentNullException("treenode");

			// This is reference identity, not value equality: only the very TreeNode instance
			// assigned as Data matches.
			if (ReferenceEquals(value.Data, treenode))
				return value;

			foreach (VNNode node in value.Nodes)
			{
				VNNode matching = node.NodeByTreeNode(treenode);
				if (matching != null)
					return matching;
			}

			return null;
		}

		/// <summary>
		/// Performs a search in the sub-tree of <paramref name="value" /> for a node (including itself) with the provided <paramref name="ID" />.
		/// </summary>
		/// <param name="value"><see cref="VNNode" /> from which the search begins (chain to child).</param>
		/// <param name="ID"> The Entity ID to match.</param>
		/// <param name="SelectedNodeRight"> A boolean to let the caller know if the RHS entity matched, non-zero if it has a right. </param>
		/// <returns>Returns the matching <see cref="VNNode" />, or null if no match is found.</returns>
		public static VNNode NodeByID(this VNNode value, int ID, ref bool SelectedNodeRight)
		{
			System.Windows.Forms.Cursor oldcursor = System.Windows.Forms.Cursor.Current;

			try
			{
				// The wait cursor is restored in finally, even when the search throws on a node
				// without Data.
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;
				return NodeByIDInternal(value, ID, ref SelectedNodeRight);
			}
			finally
			{
				System.Windows.Forms.Cursor.Current = oldcursor;
			}
		}

		static VNNode NodeByIDInternal(VNNode value, int ID, ref bool SelectedNodeRight)
		{
			if (value == null)
				throw new ArgumentNullException("value");
			if (value.Data == null)
				throw new NullReferenceException("value.Data");
			// The left entity is checked before the right. SelectedNodeRight is set only on a
			// match and is left untouched when nothing matches.
			if (value.Data.Left != null && value.Data.Left.PhysicalID == ID)
			{
				SelectedNodeRight = false;
				return value;
			}
			else if (value.Data.Right != null && value.Data.Right.PhysicalID == ID)
			{
				SelectedNodeRight = true;
				return value;
			}

			foreach (VNNode node in value.Nodes)
			{
				VNNode matching = NodeByIDInternal(node, ID, ref SelectedNodeRight);
				if (matching != null)
				{
					return matching;
				}
			}
			return null;
		}

		// Using the ring number given, search recursively for the node with the matching ring number.
		// If we don't find the node, return 0
		public static int NodeIDByRingNumber(VNNode root, uint ringNumber)
		{
			// The cast wraps for values above int.MaxValue, giving negative numbers that match no
			// ring position.
			return NodeIDByRingNumberInternal(root, (int)ringNumber);
		}

		// Scan the MuxRing nodes to determine the node to select (local) based on the ring number
		static int NodeIDByRingNumberInternal(VNNode node, int ringNum)
		{
			int retVal = 0;

			if (node == null)
				throw new ArgumentNullException("node");
			if (node.Data == null)
				throw new NullReferenceException("node.Data");

			// Is it this node?
			if (node.Data.Left != null && node.Data.Left.ParentRelPosition == ringNum)
			{
				return node.Data.Left.PhysicalID;
			}

			// Check all child nodes
			foreach (VNNode child in node.Nodes)
			{
				// The first nonzero PhysicalID wins, and the remaining siblings are still visited
				// but not searched. This means a PhysicalID of 0 cannot be told apart from "not
				// found".
				if (retVal == 0)
					retVal = NodeIDByRingNumberInternal(child, ringNum);
			}

			return retVal;
		}

		/// <summary>
		/// Refreshes all child nodes starting at <paramref name="currNode"/>, using the graph stored in
		/// <code>currNode.Data</code>.
		/// </summary>
		/// <param name="currNode">The node to begin refreshing at.</param>
		public static void Refresh(this VNNode currNode, bool showPath)
		{
			try
			{
				if (currNode == null)
					throw new ArgumentNullException("currNode");
				if (currNode.Data == null)
					throw new Exception("Data not set");

				IPhysicalEntity left = currNode.Data.LeftMost();
				if (left == null)
					throw new Exception("Data has no entities");

				currNode.UpdateText();
				currNode.UpdateIcon();

				int count = 0;
				// A leftmost craft entity marks this subtree as local, which makes mux units below
				// it local unit nodes instead of NMS unit nodes.
				var local = left.VendorType.Match(ObjectIdentifiers.vnEntPhysicalTypeCraft);

				AddChildren(currNode, currNode.Data.Children, showPath, ref count, local);

				// Tree nodes beyond the number produced this pass are trailing leftovers from an
				// earlier, larger tree and are removed from the end.
				while (currNode.Nodes.Count > count)
					currNode.Nodes.RemoveAt(currNode.Nodes.Count - 1);
			}
			catch (Exception ex)
			{
				string path = "";

				// Building the path text can itself throw on a broken node, so that failure is
				// caught apart from the original error.
				try
				{
					path = currNode == null ? "(unknown path)" : currNode.FullPath;
					VNNodeBase nb = currNode as VNNodeBase;
					if (nb != null)
					{
						string alias = nb.Alias;
						string text = nb.NodeText;
						if (!string.IsNullOrWhiteSpace(alias))
							path += " (" + alias + ")";
						if (!string.IsNullOrWhiteSpace(text))
							path += " (" + text + ")";
					}
				}
				catch
				{
					path += " (error getting path)";
				}

				// Errors go to the nearest VNRootNode ancestor. If there is none, the exception is
				// swallowed without any report.
				VNNode root = currNode;
				while (root != null && !(root is VNRootNode))
					root = root.Parent as VNNode;

				VNRootNode vnroot = root as VNRootNode;
				if (vnroot != null)
					vnroot.ShowError(ex, "Error generating tree. Please try erasing and re-discovering the affected nodes or rings. Path: " + path + ". ");
			}
		}

		static void AddChildren(VNNode currNode, IList<TreeNode> Children, bool showPath, ref int count, bool local)
		{
			if (currNode == null)
				throw new ArgumentNullException("currNode");
			if (Children == null)
				throw new ArgumentNullException("Children");

			foreach (TreeNode child in Children)
			{
				if (child == null)
					throw new NullReferenceException("child is NULL");

				IPhysicalEntity child_left = child.LeftMost();

				if (child_left == null)
					throw new Exception("child node has no physical entities");

				if (child_left.VendorType.Match(ObjectIdentifiers.vnEntPhysicalTypePort))
				{
					// Ports whose position within each thousand is 100 or more count as visible
					// ports, e.g. 2105 gives 105 and 2042 gives 42. Hidden ports, and every port
					// when paths are off, are flattened so their children attach directly to
					// currNode.
					bool showPort = (child_left.ParentRelPosition % 1000) >= 100;
					if (!showPath || !showPort)
					{
						AddChildren(currNode, child.Children, showPath, ref count, false);
						continue;
					}
				}
				if (child_left.VendorType.Match(ObjectIdentifiers.vnEntPhysicalTypeCraft))
				{
					if (child_left.Children == null)
						throw new NullReferenceException("children_leftmost.Children is NULL");
					// A craft entity with children is transparent: its children are added to
					// currNode and treated as local units. A childless craft falls through and
					// gets its own tree node.
					if (child_left.Children.Count != 0)
					{
						AddChildren(currNode, child.Children, showPath, ref count, true);
						continue;
					}
				}

				Type shouldBeType = EntityType(child_left.VendorType, local);
				count++;
				// count is the position shared across flattened levels, so existing tree nodes are
				// reused in order. A node is replaced only when its type at that position differs.
				if (currNode.Nodes.Count < count)
				{
					// this node doesn't exist yet: create it
					VNNode new_node = (VNNode)Activator.CreateInstance(shouldBeType);
					currNode.Nodes.Add(new_node);

					new_node.UpdateMMC();
				}
				else if (currNode.Nodes[count - 1].GetType() != shouldBeType)
				{
					// the existing node does not match this node: replace
					VNNode new_node = (VNNode)Activator.CreateInstance(shouldBeType);
					// Replacing keeps the slot index, so later siblings keep their positions for
					// the checks that follow.
					currNode.Nodes.RemoveAt(count - 1);
					currNode.Nodes.Insert(count - 1, new_node);

					new_node.UpdateMMC();
				}

				VNNode n = (VNNode)currNode.Nodes[count - 1];

				// Only set the node's data if we have received everything. In this way, the
				// tree will not refresh until we are done.
				n.Data = child;

				n.Refresh(showPath);
			}
		}

		static Type EntityType(ObjectIdentifier vendor_type, bool local)
		{
			uint[] match;

			// Virtual nodes
			if (vendor_type.Match(ObjectIdentifiers.vnEntPhysicalType, out match) && match.Length >= 1)
			{
				switch ((vnEntPhysicalTypes)match[0])
				{
					case vnEntPhysicalTypes.root: return typeof(VNRootNode);
					case vnEntPhysicalTypes.craft: return typeof(VNCraftNode);
					case vnEntPhysicalTypes.local: return typeof(VNLocalNode);
					case vnEntPhysicalTypes.network: return typeof(VNNetworkNode);
					case vnEntPhysicalTypes.group:
						if(match.Length >= 2)
						{
							if(match[1] == (uint)vnEntPhysicalGroupSubtypes.ring)
								return typeof(VNRingNode);

							if(match[1] == (uint)vnEntPhysicalGroupSubtypes.group)
								return typeof(VNGroupNode);
						}
						break;
					case vnEntPhysicalTypes.node:
						if (match.Length >= 2 && match[1] == (uint)vnEntPhysicalNodeSubtypes.jpax)
							return typeof(VNJPAXNode);
						return typeof(VNNodeNode);
					case vnEntPhysicalTypes.path: return typeof(VNPathElementNode);
				}
			}

			// MuxUnits
			if (vendor_type.Match(ObjectIdentifiers.lenMuxUnits, out match))
			{
				if (!local)
					return typeof(VNNmsUnitNode);
				else
					return typeof(VNLocalUnitNode);
			}

			// JPAX
			if (vendor_type.Match(ObjectIdentifiers.jpaxUnits, out match) && match.Length >= 5 && match[0] == 1)
			{
				switch (match[1])
				{
					case 1: return typeof(VNCoreCardNode);
					case 2: return typeof(VNAccessCardNode);
				}
			}

			return typeof(VNGenericNode);
		}

		public static void UpdateIcons(this VNNode entry)
		{
			if (entry == null)
				throw new ArgumentNullException("entry");
			if (entry.Data == null)
				throw new Exception("Data not set");
			if (entry.Data.Children == null)
				throw new NullReferenceException("Data.Children is NULL");

			entry.UpdateIcon();

			foreach (VNNode child in entry.Nodes)
				child.UpdateIcons();
		}

		static bool EntityShowAlarms(IPhysicalEntity entity)
		{
			// Alarms are shown only for an entity with a known state that is either down or
			// carrying a valid alarm other than noAlarm.
			if(entity.OperationalState != null)
			{
				if(entity.OperationalState != EntityOperState.unknown)
				{
					if(entity.OperationalState == EntityOperState.down)
						return true;

					if(entity.AlarmStatus != null && entity.AlarmStatus != EntityAlarmStatus.invalidAlarmStatus && entity.AlarmStatus != EntityAlarmStatus.noAlarm)
						return true;
				}
			}
			
			return false;
		}

		public static void ShowAlarms(this VNNode entry)
		{
			if (entry == null)
				throw new ArgumentNullException("entry");
			if (entry.Data == null)
				throw new ArgumentNullException("entry.Data");

			if ((entry.Data.Left != null && EntityShowAlarms(entry.Data.Left)) || (entry.Data.Right != null && EntityShowAlarms(entry.Data.Right)))
                entry.EnsureVisible();

			foreach(VNNode child in entry.Nodes)
				child.ShowAlarms();
		}

        private static void CreateNodeFolder(string parentPath, VNNode currentNode)
        {
            // Create a folder for the current node
            string nodeName = currentNode.Text;
            // Slashes in node text would create nested folders, so they are replaced with dashes.
            nodeName = System.Text.RegularExpressions.Regex.Replace(nodeName, @"[\\/]", "-");
            string nodePath = System.IO.Path.Combine(parentPath, nodeName);
            System.IO.Directory.CreateDirectory(nodePath);

            // Check if this node has any children
            //  Recursive call to create a folder for each node that has children
            VNNode childNode = (VNNode)currentNode.FirstNode;
            while (childNode != null)
            {
                // Check if the child node has any children
                if (childNode.GetNodeCount(false) > 0 || childNode.GetNodeCount(true) > 0)
                {
                    // Create another folder for this child node
                    CreateNodeFolder(nodePath, childNode);
                }
                childNode = (VNNode)childNode.NextNode;
            }
        }

        public static void CreateFolderHierarchy(VNNode rootNode)
        {
            // Root directory for the config images (e.g., "Documents\\VistaNET\\Config Images")
            string rootDir = Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\\\\VistaNET\\Config Images";
            System.IO.Directory.CreateDirectory(rootDir);

            // Go through the immediate child nodes of the root (node, ring, or systemCommPathwayName)
            VNNode currentNode = (VNNode)rootNode.FirstNode;
            while (currentNode != null)
            {
                // Build nodes or rings
                if ((currentNode.TreeNodeType == VALREVEX.TreeNodeTypes.nodeType) || (currentNode.TreeNodeType == VALREVEX.TreeNodeTypes.ringType))
                {
                    CreateNodeFolder(rootDir, currentNode);
                }
                currentNode = (VNNode)currentNode.NextNode;
            }
        }
    }
}
