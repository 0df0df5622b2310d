// VALREVEX.Service.Extensions: the members callers use on the service contracts that the
// implementations do not hold. Entity numbers derive from the vendor type OID indexes (see
// ObjectIdentifiers) and NodeID.Pack; server lookups walk IServer.Root.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using Lextm.SharpSnmpLib;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Extensions
{
	public static class ObjectIdentifierExtensions
	{
		/// <summary>True when the OID is the prefix or lies below it.</summary>
		public static bool Match(this ObjectIdentifier oid, ObjectIdentifier prefix)
		{
			uint[] indexes;
			return oid.Match(prefix, out indexes);
		}

		/// <summary>As Match, giving the numbers after the prefix (empty when equal).</summary>
		public static bool Match(this ObjectIdentifier oid, ObjectIdentifier prefix, out uint[] indexes)
		{
			indexes = null;
			if (oid == null || prefix == null)
				return false;
			var o = oid.ToNumerical();
			var p = prefix.ToNumerical();
			if (o.Length < p.Length)
				return false;
			for (int i = 0; i < p.Length; i++)
				if (o[i] != p[i])
					return false;
			indexes = o.Skip(p.Length).ToArray();
			return true;
		}
	}

	public static class EntityExtensions
	{
		static uint[] Indexes(IPhysicalEntity e, ObjectIdentifier prefix)
		{
			uint[] indexes;
			if (e != null && e.VendorType != null && e.VendorType.Match(prefix, out indexes))
				return indexes;
			return new uint[0];
		}

		static uint Index(IPhysicalEntity e, ObjectIdentifier prefix, int i)
		{
			var indexes = Indexes(e, prefix);
			return i < indexes.Length ? indexes[i] : 0;
		}

		/// <summary>The entity and everything below it, depth first, children in relative-position order.</summary>
		public static IEnumerable<IPhysicalEntity> Descendants(this IPhysicalEntity e)
		{
			if (e == null)
				yield break;
			foreach (var child in e.Children.Values.OrderBy(c => c.ParentRelPosition).ToList())
			{
				yield return child;
				foreach (var d in child.Descendants())
					yield return d;
			}
		}

		/// <summary>The alias, else the name; withName adds the name to an alias (the capture's log).</summary>
		public static string DisplayName(this IPhysicalEntity e, bool withName = false)
		{
			if (string.IsNullOrWhiteSpace(e.Alias))
				return e.Name;
			return withName ? e.Alias + " (" + e.Name + ")" : e.Alias;
		}

		public static string DisplayNameShort(this IPhysicalEntity e)
		{
			return e.Name;
		}

		/// <summary>The child at the given relative position, or null.</summary>
		public static IPhysicalEntity GetChildEntity(this IPhysicalEntity e, int ParentRelPosition)
		{
			return e.Children.Values.FirstOrDefault(c => c.ParentRelPosition == ParentRelPosition);
		}

		/// <summary>Operational and alarm state folded into the 7 values the icon tables are indexed by.</summary>
		public static OperationalAlarmStatus OperationalAlarmStatus(this IPhysicalEntity e)
		{
			if (e == null || e.OperationalState == null)
				return Enums.OperationalAlarmStatus.Unknown;
			switch (e.OperationalState.Value)
			{
				case EntityOperState.unknown: return Enums.OperationalAlarmStatus.NoUnit;
				case EntityOperState.disabled: return Enums.OperationalAlarmStatus.Down;
				case EntityOperState.testing: return Enums.OperationalAlarmStatus.Testing;
			}
			var alarm = e.AlarmStatus.GetValueOrDefault();
			if (alarm == EntityAlarmStatus.invalidAlarmStatus)
				return Enums.OperationalAlarmStatus.Unknown;
			if ((alarm & (EntityAlarmStatus.critical | EntityAlarmStatus.major)) != 0)
				return Enums.OperationalAlarmStatus.Alarm;
			if ((alarm & (EntityAlarmStatus.minor | EntityAlarmStatus.warning | EntityAlarmStatus.yellow)) != 0)
				return Enums.OperationalAlarmStatus.Yellow;
			return Enums.OperationalAlarmStatus.Normal;
		}

		public static PathType Type(this INetwork network)
		{
			return (PathType)(int)Index(network, ObjectIdentifiers.vnEntPhysicalTypeNetwork, 0);
		}

		public static IList<IRing> Rings(this INetwork network)
		{
			return network.Descendants().OfType<IRing>().OrderBy(r => r.RingNo()).ToList();
		}

		public static byte RingNo(this IRing ring)
		{
			return (byte)NodeID.GetRing(ring.ID);
		}

		public static IList<INode> Nodes(this IRing ring)
		{
			return ring.Descendants().OfType<INode>().OrderBy(n => n.NodeNo()).ToList();
		}

		/// <summary>The packed node ID (the index of the node's vendor type OID).</summary>
		public static ulong ID(this INode node)
		{
			return Index(node, ObjectIdentifiers.vnEntPhysicalTypeNode, 0);
		}

		public static int NodeNo(this INode node)
		{
			return (int)NodeID.GetNode(node.ID());
		}

		public static PathType Type(this INode node)
		{
			return NodeID.GetType(node.ID());
		}

		public static IEnumerable<IUnit> GetUnits(this INode node)
		{
			return node.Descendants().OfType<IUnit>().ToList();
		}

		static IUnit SideUnit(INode node, UnitSideTypes side, bool optic)
		{
			return node.GetUnits().Where(u => u.Side == (byte)side && (optic ? u.Sdh() : u.Type == "SYNC")).OrderBy(u => u.ParentRelPosition).FirstOrDefault();
		}

		/// <summary>The optic (SONET/SDH) unit on the left side of the node, or null.</summary>
		public static IUnit LeftOpticUnit(this INode node) { return SideUnit(node, UnitSideTypes.LeftSide, true); }
		public static IUnit RightOpticUnit(this INode node) { return SideUnit(node, UnitSideTypes.RightSide, true); }
		/// <summary>The node's service unit: the unit standing on neither side; null without one.</summary>
		public static IUnit ServiceUnit(this INode node)
		{
			return node.GetUnits().Where(u => u.Side != (byte)UnitSideTypes.LeftSide && u.Side != (byte)UnitSideTypes.RightSide).OrderBy(u => u.ParentRelPosition).FirstOrDefault();
		}

		/// <summary>The sync (timing) unit on the left side of the node: a unit of type SYNC; null without one.</summary>
		public static IUnit LeftSyncUnit(this INode node) { return SideUnit(node, UnitSideTypes.LeftSide, false); }
		public static IUnit RightSyncUnit(this INode node) { return SideUnit(node, UnitSideTypes.RightSide, false); }

		public static ulong LeftNodeStatus(this INode node)
		{
			return node.LeftStatus;
		}

		public static IEnumerable<NodeTieItem> GetNodeTies(this INode node)
		{
			return node.GetNodeTies(node.DefaultNodeTieID);
		}

		public static void ClearAck(this INode node, IServer server, int SessionID)
		{
			node.ClearAck(SessionID);
		}

		public static void SetMaxHops(this INode node, IServer server, int SessionID, int MaxHops)
		{
			node.SetMaxHops(MaxHops, SessionID);
		}

		public static PortType Type(this IUnitPort port)
		{
			return (PortType)(int)Index(port, ObjectIdentifiers.vnEntPhysicalTypePort, 0);
		}

		public static int BaseCodeNumber(this IUnit unit) { return (int)Index(unit, ObjectIdentifiers.lenMuxUnits, 0); }
		public static byte TypeID(this IUnit unit) { return (byte)Index(unit, ObjectIdentifiers.lenMuxUnits, 1); }
		public static int Option(this IUnit unit) { return (int)Index(unit, ObjectIdentifiers.lenMuxUnits, 2); }
		public static byte DisplayOption(this IUnit unit) { return (byte)(unit.Option() & 0x3f); }
		public static int Version(this IUnit unit) { return (int)Index(unit, ObjectIdentifiers.lenMuxUnits, 3); }
		public static int FirmwareStep(this IUnit unit) { return unit.Version(); }
		public static uint PermanentID(this IUnit unit) { return Index(unit, ObjectIdentifiers.lenMuxUnits, 4); }

		/// <summary>The node of the unit (first node among its ancestors), or null.</summary>
		public static INode Node(this IUnit unit)
		{
			IPhysicalEntity e = unit;
			while (e != null && !(e is INode))
				e = e.Parents.FirstOrDefault();
			return e as INode;
		}

		/// <summary>Unit ID: the packed node ID in the high 32 bits, the permanent unit ID in the low ones.</summary>
		public static ulong ID(this IUnit unit)
		{
			var node = unit.Node();
			return ((node == null ? 0UL : node.ID()) << 32) | unit.PermanentID();
		}

		/// <summary>True for a unit reached through a local (craft) connection rather than the network.</summary>
		public static bool IsLocal(this IUnit unit)
		{
			IPhysicalEntity e = unit.Parents.FirstOrDefault();
			while (e != null)
			{
				if (e.VendorType.Match(ObjectIdentifiers.vnEntPhysicalTypeCraft) || e.VendorType.Match(ObjectIdentifiers.vnEntPhysicalTypeLocal))
					return true;
				e = e.Parents.FirstOrDefault();
			}
			return false;
		}

		public static int[] PathElements(this IUnit unit)
		{
			return unit.GetPathElements();
		}

		public static string GetShortPathElements(this IUnit unit)
		{
			var elements = unit.GetPathElementsAsStrings();
			return elements == null ? "" : string.Join(".", elements);
		}

		public static string DiscoveryAddress(this IUnit unit)
		{
			var com = unit as Data.COM.Unit;
			return com != null ? com.DiscoveryAddress : unit.Address;
		}

		/// <summary>Refreshes the data of every group (or of the traffic groups only) from the service.</summary>
		public static void CreateAllData(this IUnit unit, bool TrafficGroupsOnly = false)
		{
			var groups = unit.Groups();
			for (int i = 0; i < groups.Count; i++)
				if (!TrafficGroupsOnly || groups[i].UsedForTraffic)
					unit.RefreshSubscription(i);
		}

		/// <summary>One item per array element of each datapoint the filter accepts.</summary>
		public static IList<InventoryItem> GetInventory(this IUnit unit, Func<IGroup, IDatapoint, bool> filter)
		{
			var result = new List<InventoryItem>();
			var groups = unit.Groups();
			for (int g = 0; g < groups.Count; g++)
			{
				var dps = groups[g].Datapoints ?? new List<IDatapoint>();
				for (int d = 0; d < dps.Count; d++)
				{
					if (filter != null && !filter(groups[g], dps[d]))
						continue;
					for (int i = 0; i < dps[d].NumberOfItems; i++)
						result.Add(new InventoryItem { GroupIndex = g, GroupName = groups[g].Name, DatapointIndex = d, DatapointName = dps[d].Name, ArrayIndex = i, Value = dps[d].Value(i) });
				}
			}
			return result;
		}

		public static IDatapoint Datapoint(this IUnit unit, int GroupIndex, int DatapointIndex)
		{
			return unit.Groups()[GroupIndex].Datapoints[DatapointIndex];
		}

		public static int GroupIndexByName(this IUnit unit, string name)
		{
			var groups = unit.Groups();
			for (int i = 0; i < groups.Count; i++)
				if (groups[i].Name == name)
					return i;
			return -1;
		}

		public static int DatapointIndexByName(this IUnit unit, int GroupIndex, string name)
		{
			return unit.Groups()[GroupIndex].DatapointIndexByName(name);
		}

		public static IDatapoint DatapointByName(this IUnit unit, int GroupIndex, string name)
		{
			var group = unit.Groups()[GroupIndex];
			int i = group.DatapointIndexByName(name);
			return i < 0 ? null : group.Datapoints[i];
		}

		/// <summary>Data copied from a unit can be pasted into a unit of the same type and option.</summary>
		public static bool CanPaste(this IUnit unit, byte UnitType, byte UnitOption)
		{
			return unit.TypeID() == UnitType && unit.DisplayOption() == UnitOption;
		}

		public static int AllowedValueIndex(this IDatapoint dp, string value)
		{
			return Array.IndexOf(dp.AllowedValues, value);
		}
	}

	public static class ServerExtensions
	{
		static IEnumerable<IPhysicalEntity> All(IServer server)
		{
			var root = server.Root;
			return root == null ? Enumerable.Empty<IPhysicalEntity>() : new[] { root }.Concat(root.Descendants());
		}

		public static INetwork NetworkByType(this IServer server, PathType type)
		{
			return All(server).OfType<INetwork>().FirstOrDefault(n => n.Type() == type);
		}

		public static IRing RingByID(this IServer server, ulong id)
		{
			return All(server).OfType<IRing>().FirstOrDefault(r => r.ID == id);
		}

		public static INode NodeByID(this IServer server, ulong id)
		{
			return All(server).OfType<INode>().FirstOrDefault(n => n.ID() == id);
		}

		/// <summary>Backups need a backup licence in the passport.</summary>
		public static bool BackupAllowed(this IServer server)
		{
			return server.Passport != null && server.Passport.NumberOfBackupLicenses > 0;
		}
	}

	public static class PassportExtensions
	{
		public static string Customer(this IPassport passport)
		{
			return passport.CustomerName;
		}

		public static int NumberOfTrafficLicenses(this IPassport passport)
		{
			return passport.TrafficLicenses;
		}

		public static DateTime PinExpiryDate(this IPassport passport)
		{
			return passport.LicensePINExpiryDate;
		}

		/// <summary>Warns when the licence expires within 30 days.</summary>
		public static void ShowLicenceExpiryWarning(this IPassport passport)
		{
			var expiry = passport.LicenseExpiryDate;
			if (expiry == DateTime.MinValue)
				return;
			var days = (expiry - DateTime.Now).TotalDays;
			if (days >= 0 && days <= 30)
				MessageBox.Show(string.Format("Your VistaNET licence expires on {0}. Please contact your supplier to renew it.", expiry.ToShortDateString()), "Licence expiry", MessageBoxButtons.OK, MessageBoxIcon.Warning);
		}
	}
}
