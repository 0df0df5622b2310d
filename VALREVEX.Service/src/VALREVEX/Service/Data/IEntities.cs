// Service contracts for the inventory entities (VALREVEX.Service.Data), written from COM.Network,
// COM.Node, COM.Unit, COM.UnitPort and COM.TreeNode and their callers. Numbers that derive from the
// vendor type OID (NodeNo(), RingNo(), ID(), TypeID(), Option(), Version(), ...) are extensions in
// VALREVEX.Service.Extensions.
using System;
using System.Collections.Generic;
using Lextm.SharpSnmpLib;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Data
{
	/// <summary>One entity of the service's inventory tree.</summary>
	public interface IPhysicalEntity
	{
		int PhysicalID { get; }
		int[] ParentIDs { get; }
		IDictionary<int, IPhysicalEntity> Children { get; }
		IList<IPhysicalEntity> Parents { get; }
		EntityOperState? OperationalState { get; set; }
		EntityAlarmStatus? AlarmStatus { get; set; }
		int ParentRelPosition { get; }
		bool IsFRU { get; }
		string Description { get; }
		ObjectIdentifier VendorType { get; }
		string Name { get; }
		string SerialNumber { get; }
		string HardwareVersion { get; }
		string FirmwareVersion { get; }
		string SoftwareVersion { get; }
		string ModelName { get; }
		string Alias { get; set; }
		IEnumerable<string> Uris { get; }
		bool CanSetAlias { get; }
	}

	public interface INetwork : IPhysicalEntity
	{
		ulong ID { get; }
	}

	public interface IRing : IPhysicalEntity
	{
		ulong ID { get; }
		void SetPositions(int SysX, int SysY);
		int SysX { get; }
		int SysY { get; }
	}

	public interface INode : IPhysicalEntity
	{
		void SetPosition(int X, int Y);
		int X { get; }
		int Y { get; }
		IEnumerable<NodeTieInfoItem> NodeTieInfos { get; }
		IEnumerable<NodeTieItem> GetNodeTies(ulong tie_node_id);
		ulong DefaultNodeTieID { get; }
		void SetTie(ulong tie_node_id, int X, int Y, IEnumerable<NodeTieItem> ties);
		void EraseTie(ulong tie_node_id);
		ulong RightNodeID { get; set; }
		ulong LeftStatus { get; }
		ulong RightStatus { get; }
		void ResetServUnit(int SessionID);
		void ClearAck(int SessionID);
		void SetMaxHops(int MaxHops, int SessionID);
	}

	public interface IUnit : IPhysicalEntity
	{
		string Address { get; }
		ulong FirstTreeNodeID { get; }
		bool IsConnected();
		ulong Subpath { get; }
		byte Side { get; }
		/// <summary>Name of the unit screen (custom control) used to configure the unit.</summary>
		string CustomControl { get; }
		bool UsedForTraffic { get; }
		string Type { get; }
		bool Sdh();
		FibreFormats FibreDataFormat { get; }
		int[] GetPathElements();
		string[] GetPathElementsAsStrings();
		string GetParentPathElement();
		void Reset(int SessionID);
		void UpgradeFirmware(string filename);
		void SetTime(DateTime dt);
		void RefreshSubscription(int group);
		void DeleteGroupData();
		string[][] GetGroupData(int group);
		IList<IGroup> Groups();
	}

	public interface IUnitPort : IPhysicalEntity
	{
	}

	/// <summary>A node of the older tree-node model (Data.TreeNode, COM.TreeNode).</summary>
	public interface ITreeNode
	{
		ulong ID { get; }
		ulong NodeID { get; }
		string Type { get; }
		uint Signature { get; }
		string Alias { get; set; }
		TreeNodeImages Image { get; }
		string ShortPathElements { get; }
		IUnit LeftUnit { get; }
		ulong LeftUnitID { get; }
		IUnit RightUnit { get; }
		ulong RightUnitID { get; }
		IList<ITreeNode> Children { get; }
		ITreeNode SyncChild { get; }
		ITreeNode OpticChild { get; }
		ulong AlternateTreeNodeID { get; }
		bool Level0 { get; }
	}

	public interface IPathElement
	{
		ulong ID { get; }
		string Name { get; }
	}

	public interface IGroup
	{
		string Name { get; }
		short DependsOnPath { get; }
		bool UsedForTraffic { get; }
		bool NMS { get; }
		IList<IDatapoint> Datapoints { get; }
		string[][] DatapointsValues();
		int DatapointIndexByName(string name);
	}

	public interface IGroupCollection : IEnumerable<IGroup>
	{
		int Count { get; }
		IGroup this[int index] { get; }
	}

	public interface IDatapoint
	{
		byte[] AllowedTags { get; }
		string AllowedValueDescription(int index);
		string[] AllowedValues { get; }
		DatapointValueStatus ValueStatus(string value);
		byte ValueTag(string value);
		bool UsedForTraffic { get; }
		string Description { get; }
		string InitDpName { get; }
		string Name { get; }
		string Units { get; }
		byte Access { get; }
		DatapointTypes Type { get; }
		int NumberOfItems { get; }
		string Value(int index = 0);
		string[] Values { get; set; }
		ObjectIdentifier OID { get; }
		ObjectIdentifier StatusOID { get; }
		ObjectIdentifier TextOID { get; }
		uint StartInstanceIndex { get; }
		string[] TranslateData(IDictionary<uint, Variable> values, IDictionary<uint, Variable> status, IDictionary<uint, Variable> text);
	}
}
