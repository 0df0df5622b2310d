// Service structs (VALREVEX.Service.Structs), written from their callers in 002, the client and 009.
using System;
using System.Collections.Generic;
using System.Net;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;

namespace VALREVEX.Service.Structs
{
	/// <summary>
	/// A node ID packs the path type in bits 28 and up, the ring number in bits 20-27 and the node
	/// number in bits 0-19 (the layout OptionsForm.MakeNodeID writes).
	/// </summary>
	public static class NodeID
	{
		public static ulong Pack(PathType type, ulong ring, ulong node)
		{
			return ((ulong)(uint)type << 28) | ((ring & 0xFF) << 20) | (node & 0xFFFFF);
		}

		public static PathType GetType(ulong id)
		{
			return (PathType)(int)((id >> 28) & 0xF);
		}

		public static uint GetRing(ulong id)
		{
			return (uint)((id >> 20) & 0xFF);
		}

		public static uint GetNode(ulong id)
		{
			return (uint)(id & 0xFFFFF);
		}
	}

	/// <summary>One tie between a unit port of this node and a unit port of the tie node.</summary>
	public struct NodeTieItem
	{
		public uint UnitIdNear;
		public int PortIdNear;
		public uint UnitIdFar;
		public int PortIdFar;
	}

	public struct NodeTieInfoItem
	{
		public ulong TieNodeID;
		public int X;
		public int Y;
		public IList<NodeTieItem> Ties;
	}

	/// <summary>Old generation CBW tie (Data.Node.GetMasterNodeID).</summary>
	public struct CbwTieItem
	{
		public PathSide SideNear;
		public int CbwPortNear;
		public PathSide SideTie;
		public int CbwPortTie;
	}

	/// <summary>NMS write permission of a user group: a unit type on one node.</summary>
	public struct WritePermission
	{
		public uint UnitType;
		public ulong NodeID;
	}

	/// <summary>Old generation write restriction: a unit type on NodeCount nodes from NodeID.</summary>
	public struct WriteRestriction
	{
		public uint UnitType;
		public ulong NodeID;
		public ulong NodeCount;
	}

	public struct NetworkRoute
	{
		public string AdapterID;
		public IPAddress IP;
		public IPAddress SubnetMask;
	}

	/// <summary>One row of IServer.Discoveries().</summary>
	public struct Discovery
	{
		public uint ID;
		public DiscoveryState State;
		public uint Units;
		public uint Nodes;
		public uint FailedNodes;
		public uint Progress;
		public string Range;
	}

	/// <summary>Status of one side of a node (fields of INode.LeftStatus / RightStatus).</summary>
	public struct SideInfo
	{
		public TimingTypes Timing;
		public bool ChAlarm;
		public bool ChTest;
		public bool JAlarm;
		public bool JRdi;
		public bool JTest;
		public NodeSideAlarmTypes VAlarm;
		public bool VRdi;
		public bool VTest;
	}

	/// <summary>
	/// One element of the left/right entity graph the snap-in shows: the entities standing side by
	/// side at one place in the inventory tree, their parent element and their child elements.
	/// </summary>
	public class TreeNode
	{
		public TreeNode()
		{
			Children = new List<TreeNode>();
		}

		public IPhysicalEntity Left { get; set; }
		public IPhysicalEntity Right { get; set; }
		public TreeNode Parent { get; set; }
		public IList<TreeNode> Children { get; set; }
		public TreeNode Alternate { get; set; }
		public int ParentRelPos { get; set; }
	}
}

namespace VALREVEX
{
	/// <summary>One array element of one datapoint of a unit, as copied and pasted between units.</summary>
	public class InventoryItem
	{
		public int GroupIndex { get; set; }
		public string GroupName { get; set; }
		public int DatapointIndex { get; set; }
		public string DatapointName { get; set; }
		public int ArrayIndex { get; set; }
		public string Value { get; set; }
	}
}
