// Stand-ins for the VistaNetService COM objects the server hands out (CH7Unit, CH7Node, CH7Ring,
// CH7TreeNode, CH7Group, CH7Datapoint, CH7Activity, CH7Port, CH7Passport, CH7Synchro) and for
// CHMonitor (see README). Each reads and changes the shared ServiceState.
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Runtime.InteropServices;

namespace VistaNetService
{
	/// <summary>A read-only indexed property (COM's parameterised properties, e.g. dp.ValueStatus[v]).</summary>
	public sealed class IndexedProperty<TIndex, TValue>
	{
		readonly Func<TIndex, TValue> m_Get;
		internal IndexedProperty(Func<TIndex, TValue> get) { m_Get = get; }
		public TValue this[TIndex index] { get { return m_Get(index); } }
	}

	public class CH7Unit
	{
		readonly ServiceState m_State;
		readonly UnitData m_Unit;

		internal CH7Unit(ServiceState state, UnitData unit)
		{
			m_State = state;
			m_Unit = unit;
		}

		public int PhysicalID { get { return m_Unit.Entity.PhysicalID; } }
		public string Address { get { return m_Unit.Address; } }
		public string DiscoveryAddress { get { return m_Unit.DiscoveryAddress; } }
		/// <summary>Connected while the unit is enabled or testing.</summary>
		public bool IsConnected { get { lock (m_State.Sync) return m_Unit.Entity.OperState >= 3; } }
		public ulong Subpath { get { return m_Unit.NodeID; } }
		public byte Side { get { return m_Unit.Side; } }
		public byte Option { get { return m_Unit.Option; } }
		public string CustomControl { get { return m_Unit.CustomControl; } }
		public bool UsedForTraffic { get { return m_Unit.UsedForTraffic; } }
		public string Type { get { return m_Unit.TypeName; } }
		public bool IsSdh { get { return m_Unit.Sdh; } }
		public string PathElements { get { return m_Unit.PathElements; } }
		public string PathElementsAsStrings { get { return m_Unit.PathElementsAsStrings; } }
		public string ParentPathElement { get { return m_Unit.NodeName; } }

		/// <summary>Resets the unit (it needs a config session); the reset is logged as an activity.</summary>
		public void Reset(int sessionID)
		{
			lock (m_State.Sync)
			{
				var s = m_State.ValidSession(sessionID);
				if (s == null)
					throw CHC16Comm.Error("No valid configuration session", CHC16Comm.E_ACCESSDENIED);
				m_State.AddActivity(5, "Unit reset", m_Unit.Entity.Name, s.User, m_Unit, 0);
				m_State.StateChanged();
			}
		}

		public void UpgradeFirmware(string filename)
		{
			if (!File.Exists(filename))
				throw CHC16Comm.Error("Firmware file not found: " + filename, CHC16Comm.E_INVALIDARG);
			lock (m_State.Sync)
			{
				m_Unit.Firmware = Path.GetFileNameWithoutExtension(filename);
				m_Unit.Entity.Row[5] = m_Unit.Firmware;
				m_State.InventoryChanged();
			}
		}

		public void SetTime(DateTime time)
		{
			lock (m_State.Sync)
			{
				m_Unit.Time = time;
				m_State.Changed();
			}
		}

		public void RefreshSubscription(int group)
		{
			lock (m_State.Sync)
			{
				if (group < 0 || group >= m_Unit.Values.Count)
					throw CHC16Comm.Error("Unknown group " + group, CHC16Comm.E_INVALIDARG);
				m_Unit.Subscribed.Add(group);
				foreach (var mon in m_State.Monitors.ToList())
					mon.RaiseDataRead(m_Unit.Address, "group " + group);
			}
		}

		/// <summary>Rows per datapoint of the group, the items tab-separated; null before a subscription.</summary>
		public string DatapointsValues(int group)
		{
			lock (m_State.Sync)
				return m_Unit.Subscribed.Contains(group) ? ValuesOf(m_Unit, group) : null;
		}

		internal static string ValuesOf(UnitData unit, int group)
		{
			return string.Join("\n", unit.Values[group].Select(v => string.Join("\t", v)));
		}

		public void DeleteGroupsData()
		{
			lock (m_State.Sync)
				m_Unit.Subscribed.Clear();
		}

		public IEnumerable Groups
		{
			get
			{
				lock (m_State.Sync)
					return m_State.UnitTypes[m_Unit.TypeID].Groups.Select((g, i) => new CH7Group(m_State, m_Unit, i)).ToList();
			}
		}
	}

	public class CH7Group
	{
		readonly ServiceState m_State;
		readonly UnitData m_Unit;
		readonly int m_Index;
		readonly GroupData m_Group;

		internal CH7Group(ServiceState state, UnitData unit, int index)
		{
			m_State = state;
			m_Unit = unit;
			m_Index = index;
			m_Group = state.UnitTypes[unit.TypeID].Groups[index];
		}

		public string Name { get { return m_Group.Name; } }
		public short DependsOnPath { get { return m_Group.DependsOnPath; } }
		public bool NMS { get { return m_Group.NMS; } }
		public bool UsedForTraffic { get { return m_Group.UsedForTraffic; } }
		public CH7Datapoints Datapoints { get { return new CH7Datapoints(m_Group.Datapoints.Select((d, i) => new CH7Datapoint(m_State, m_Unit, m_Index, i)).ToList()); } }
		public string DatapointsValues { get { lock (m_State.Sync) return CH7Unit.ValuesOf(m_Unit, m_Index); } }
	}

	public class CH7Datapoints : IEnumerable
	{
		readonly List<CH7Datapoint> m_Items;
		internal CH7Datapoints(List<CH7Datapoint> items) { m_Items = items; }
		public int Count { get { return m_Items.Count; } }
		public IEnumerator GetEnumerator() { return m_Items.GetEnumerator(); }
	}

	public class CH7Datapoint
	{
		readonly ServiceState m_State;
		readonly UnitData m_Unit;
		readonly int m_Group, m_Index;
		readonly DatapointData m_Data;

		internal CH7Datapoint(ServiceState state, UnitData unit, int group, int index)
		{
			m_State = state;
			m_Unit = unit;
			m_Group = group;
			m_Index = index;
			m_Data = state.UnitTypes[unit.TypeID].Groups[group].Datapoints[index];
		}

		public string Name { get { return m_Data.Name; } }

		/// <summary>The current value of one item.</summary>
		public string this[int index]
		{
			get
			{
				lock (m_State.Sync)
				{
					var items = m_Unit.Values[m_Group][m_Index];
					if (index < 0 || index >= items.Length)
						throw CHC16Comm.Error("Item " + index + " out of range for " + m_Data.Name, CHC16Comm.E_INVALIDARG);
					return items[index];
				}
			}
		}

		public int Type { get { return m_Data.Type; } }
		public string AllowedValues { get { return string.Join("\n", m_Data.Allowed.Select(a => a.Value)); } }
		public string Units { get { return m_Data.Units; } }
		public ushort NumberOfItems { get { return m_Data.NumberOfItems; } }
		public string Description { get { return m_Data.Description; } }
		public byte Access { get { return m_Data.Access; } }
		public string InitDpName { get { return m_Data.InitDpName; } }
		public string AllowedTags { get { return string.Join("\n", m_Data.Allowed.Select(a => a.Tag)); } }
		public bool UsedForTraffic { get { return m_Data.UsedForTraffic; } }

		public IndexedProperty<int, string> AllowedValueDescription
		{
			get { return new IndexedProperty<int, string>(i => i >= 0 && i < m_Data.Allowed.Count ? m_Data.Allowed[i].Description : ""); }
		}

		/// <summary>Status of a value (0 = no status for values outside the allowed list).</summary>
		public IndexedProperty<string, int> ValueStatus
		{
			get { return new IndexedProperty<string, int>(v => m_Data.Allowed.Where(a => a.Value == v).Select(a => a.Status).FirstOrDefault()); }
		}

		public IndexedProperty<string, byte> ValueTag
		{
			get { return new IndexedProperty<string, byte>(v => m_Data.Allowed.Where(a => a.Value == v).Select(a => a.Tag).FirstOrDefault()); }
		}
	}

	public class CH7Node
	{
		readonly ServiceState m_State;
		readonly NodeData m_Node;

		internal CH7Node(ServiceState state, NodeData node)
		{
			m_State = state;
			m_Node = node;
		}

		public ulong ID { get { return m_Node.NodeID; } }

		public void SetPosition(int x, int y)
		{
			lock (m_State.Sync)
			{
				m_Node.X = x;
				m_Node.Y = y;
				m_State.Changed();
			}
		}

		public int X { get { lock (m_State.Sync) return m_Node.X; } }
		public int Y { get { lock (m_State.Sync) return m_Node.Y; } }

		public void GetTieNodes(out string nodes)
		{
			lock (m_State.Sync)
				nodes = string.Join("\n", m_Node.Ties.Keys);
		}

		public void GetTieInfo(ulong tieNode, out int x, out int y)
		{
			lock (m_State.Sync)
			{
				Tuple<int, int, string> t;
				if (!m_Node.Ties.TryGetValue(tieNode, out t))
					throw CHC16Comm.Error("No tie to node " + tieNode, CHC16Comm.E_INVALIDARG);
				x = t.Item1;
				y = t.Item2;
			}
		}

		/// <summary>Rows: unit near, port near, unit far, port far; null when there is no such tie.</summary>
		public void GetTies(ulong tieNode, out string ties)
		{
			lock (m_State.Sync)
			{
				Tuple<int, int, string> t;
				ties = m_Node.Ties.TryGetValue(tieNode, out t) ? t.Item3 : null;
			}
		}

		public void GetDefaultNodeTie(out ulong tieNode)
		{
			lock (m_State.Sync)
				tieNode = m_Node.DefaultTie;
		}

		public void SetTie(ulong tieNode, int x, int y, string ties)
		{
			lock (m_State.Sync)
			{
				m_Node.Ties[tieNode] = Tuple.Create(x, y, ties ?? "");
				if (m_Node.DefaultTie == 0)
					m_Node.DefaultTie = tieNode;
				m_State.Changed();
			}
		}

		public void EraseTie(ulong tieNode)
		{
			lock (m_State.Sync)
			{
				m_Node.Ties.Remove(tieNode);
				if (m_Node.DefaultTie == tieNode)
					m_Node.DefaultTie = m_Node.Ties.Keys.FirstOrDefault();
				m_State.Changed();
			}
		}

		public ulong RightNodeID
		{
			get { lock (m_State.Sync) return m_Node.RightNodeID; }
			set { lock (m_State.Sync) { m_Node.RightNodeID = value; m_State.Changed(); } }
		}

		public ulong LeftStatus { get { lock (m_State.Sync) return m_Node.LeftStatus; } }
		public ulong RightStatus { get { lock (m_State.Sync) return m_Node.RightStatus; } }

		SessionData Session(int sessionID)
		{
			var s = m_State.ValidSession(sessionID);
			if (s == null)
				throw CHC16Comm.Error("No valid configuration session", CHC16Comm.E_ACCESSDENIED);
			return s;
		}

		/// <summary>Resets the node's service unit (logged as a unit reset).</summary>
		public void ResetServUnit(int sessionID)
		{
			lock (m_State.Sync)
				m_State.AddActivity(5, "Service unit reset", m_Node.Entity.Name, Session(sessionID).User, null, m_Node.NodeID);
		}

		/// <summary>Clears the node's yellow (acknowledge) alarm bit.</summary>
		public void ClearAck(int sessionID)
		{
			lock (m_State.Sync)
			{
				Session(sessionID);
				m_Node.Entity.AlarmStatus &= ~64;
				m_State.StateChanged();
			}
		}

		public void SetMaxHops(int maxHops, int sessionID)
		{
			lock (m_State.Sync)
			{
				Session(sessionID);
				if (maxHops < 0)
					throw CHC16Comm.Error("Invalid hop count " + maxHops, CHC16Comm.E_INVALIDARG);
				m_Node.MaxHops = maxHops;
				m_State.Changed();
			}
		}
	}

	public interface IH7Nodes : IEnumerable
	{
	}

	sealed class H7Nodes : List<CH7Node>, IH7Nodes
	{
	}

	public class CH7Ring
	{
		readonly ServiceState m_State;
		readonly RingData m_Ring;

		internal CH7Ring(ServiceState state, RingData ring)
		{
			m_State = state;
			m_Ring = ring;
		}

		public ulong ID { get { return m_Ring.ID; } }
		public uint Signature { get { lock (m_State.Sync) return m_Ring.Signature; } }

		public string Alias
		{
			get { lock (m_State.Sync) return m_Ring.Entity.Row[8]; }
			set { lock (m_State.Sync) { m_Ring.Entity.Row[8] = value ?? ""; m_Ring.Signature++; m_State.InventoryChanged(); } }
		}

		public void SetPositions(short x, short y)
		{
			lock (m_State.Sync)
			{
				m_Ring.SysX = x;
				m_Ring.SysY = y;
				m_Ring.Signature++;
				m_State.Changed();
			}
		}

		public int SysX { get { lock (m_State.Sync) return m_Ring.SysX; } }
		public int SysY { get { lock (m_State.Sync) return m_Ring.SysY; } }

		public object Nodes
		{
			get
			{
				lock (m_State.Sync)
				{
					var nodes = new H7Nodes();
					nodes.AddRange(m_State.Nodes.Values.Where(n => n.Entity.Row[11].Split(' ').Contains(m_Ring.Entity.PhysicalID.ToString())).Select(n => new CH7Node(m_State, n)));
					return nodes;
				}
			}
		}

		public CH7Node NodeByID(ulong id)
		{
			return ((IEnumerable)Nodes).Cast<CH7Node>().FirstOrDefault(n => n.ID == id);
		}
	}

	/// <summary>A node of the older tree model: a node's units side by side.</summary>
	public class CH7TreeNode
	{
		internal CH7TreeNode(ulong id, ulong nodeID, string type, CH7Unit left, CH7Unit right)
		{
			ID = id;
			NodeID = nodeID;
			Type = type;
			LeftUnit = left;
			RightUnit = right;
			Children = new List<CH7TreeNode>();
		}

		public ulong ID { get; private set; }
		public ulong NodeID { get; private set; }
		public string Type { get; private set; }
		public uint Signature { get; private set; }
		public string Alias { get; set; }
		public int Image { get; private set; }
		public string ShortPathElements { get { return LeftUnit != null ? LeftUnit.PathElementsAsStrings.Replace('\n', '.') : ""; } }
		public CH7Unit LeftUnit { get; private set; }
		public ulong LeftUnitID { get { return LeftUnit != null ? (ulong)LeftUnit.PhysicalID : 0; } }
		public CH7Unit RightUnit { get; private set; }
		public ulong RightUnitID { get { return RightUnit != null ? (ulong)RightUnit.PhysicalID : 0; } }
		public IEnumerable Children { get; private set; }
		public CH7TreeNode SyncChild { get; internal set; }
		public CH7TreeNode OpticChild { get; internal set; }
		public ulong AlternateTreeNodeID { get; internal set; }
		public bool HasSpur { get; internal set; }
	}

	public class CH7Activity
	{
		internal CH7Activity(ActivityData a)
		{
			ActivityLogID = a.ID; Action = a.Action; StartedAt = a.StartedAt; EndedAt = a.EndedAt; Address = a.Address; Unit = a.Unit;
			UserID = a.UserID; Local = a.Local; Successful = a.Successful; Description = a.Description; Details = a.Details; IP = a.IP; NodeID = a.NodeID;
		}

		public ulong ActivityLogID { get; private set; }
		public uint Action { get; private set; }
		public DateTime StartedAt { get; private set; }
		public DateTime EndedAt { get; private set; }
		public string Address { get; private set; }
		public string Unit { get; private set; }
		public string UserID { get; private set; }
		public bool Local { get; private set; }
		public bool Successful { get; private set; }
		public string Description { get; private set; }
		public string Details { get; private set; }
		public uint IP { get; private set; }
		public ulong NodeID { get; private set; }
	}

	public class CH7Port
	{
		readonly ServiceState m_State;
		readonly PortData m_Port;

		internal CH7Port(ServiceState state, PortData port)
		{
			m_State = state;
			m_Port = port;
		}

		public uint Number { get { return m_Port.Number; } }
		public string Name { get { return m_Port.Name; } }

		/// <summary>Number, resource (0 = serial, 1 = modem, 2 = serial over IP), enabled, VSA enabled,
		/// can receive, exclusive, status, error and address.</summary>
		public void GetProperties(out uint number, out byte resource, out bool enabled, out bool vsaEnabled, out bool canReceive, out bool isExclusive, out int status, out int error, out string address)
		{
			lock (m_State.Sync)
			{
				number = m_Port.Number;
				resource = (byte)(m_Port.Name.StartsWith("COM") ? 0 : m_Port.Name.StartsWith("Modem") ? 1 : 2);
				enabled = m_Port.Enabled;
				vsaEnabled = m_Port.Vsa;
				canReceive = m_Port.Enabled;
				isExclusive = !m_Port.Vsa;
				status = m_Port.Status;
				error = m_Port.Error;
				address = m_Port.Address;
			}
		}

		public CH7Unit LocalUnit
		{
			get
			{
				lock (m_State.Sync)
				{
					var u = m_State.Units.Values.FirstOrDefault(x => x.Entity.PhysicalID == m_Port.LocalUnitID);
					return u == null ? null : new CH7Unit(m_State, u);
				}
			}
		}

		/// <summary>Opening an enabled port connects it (status 2); closing disconnects it.</summary>
		public bool Opened
		{
			get { lock (m_State.Sync) return m_Port.Opened; }
			set
			{
				lock (m_State.Sync)
				{
					if (value && !m_Port.Enabled)
						throw CHC16Comm.Error("Port " + m_Port.Name + " is disabled", CHC16Comm.E_FAIL);
					m_Port.Opened = value;
					m_Port.Status = value ? 2 : 0;
					m_State.LocalConnectionSignature++;
					m_State.Changed();
					foreach (var c in m_State.Connections.ToList())
						c.RaiseModemStateChanged((int)m_Port.Number, m_Port.Status, 0);
				}
			}
		}

		public int Status { get { lock (m_State.Sync) return m_Port.Status; } }

		/// <summary>A local unit behind a secure service unit logs in by SRP; none is logged in here.</summary>
		public void GetCSSUUnitMode(out bool srpMode)
		{
			lock (m_State.Sync)
				srpMode = m_Port.LocalUnitID != 0;
		}

		/// <summary>Progress: 0 not logged in, 2 logged in (CSSULoginProgress).</summary>
		public void GetCSSUPortProperties(out string portName, out bool encrypted, out bool server, out bool srpMode, out DateTime expire, out string message, out int progress)
		{
			lock (m_State.Sync)
			{
				portName = m_Port.CssuUser != null ? m_Port.Name + " (" + m_Port.CssuUser + ")" : m_Port.Name;
				encrypted = m_Port.CssuProgress == 2;
				server = false;
				srpMode = m_Port.LocalUnitID != 0;
				expire = m_Port.CssuExpire;
				message = m_Port.CssuMessage;
				progress = m_Port.CssuProgress;
			}
		}

		/// <summary>Logs in to the secure unit behind the port; LOCAL checks the passport's users, RADIUS
		/// is not reachable here and is refused.</summary>
		public void SendLogin(string user, string password, string source)
		{
			lock (m_State.Sync)
			{
				if (m_Port.LocalUnitID == 0)
					throw CHC16Comm.Error("No secure unit on " + m_Port.Name, CHC16Comm.E_FAIL);
				var u = m_State.Users.FirstOrDefault(x => string.Equals(x.Name, user, StringComparison.OrdinalIgnoreCase));
				if (source == "LOCAL" && u != null && u.Psw == ServiceState.Hash(password))
				{
					m_Port.CssuUser = u.Name;
					m_Port.CssuProgress = 2;
					m_Port.CssuExpire = DateTime.Now.AddHours(8);
					m_Port.CssuMessage = "Authentication: accepted.";
				}
				else
				{
					m_Port.CssuUser = null;
					m_Port.CssuProgress = 0;
					m_Port.CssuMessage = source == "LOCAL" ? "Wrong user name or password" : "Authentication server not reachable";
				}
				m_State.Changed();
			}
		}

		public void SendLogout()
		{
			lock (m_State.Sync)
			{
				m_Port.CssuUser = null;
				m_Port.CssuProgress = 0;
				m_Port.CssuMessage = "Not logged in";
				m_State.Changed();
			}
		}
	}

	/// <summary>The passport: users, user groups and licences. It grants no licences: every count is
	/// 0, no PIN is valid and setting one is refused.</summary>
	public class CH7Passport
	{
		readonly ServiceState m_State;

		internal CH7Passport(ServiceState state)
		{
			m_State = state;
		}

		SessionData AdminSession(int sessionID)
		{
			var s = m_State.ValidSession(sessionID);
			if (s == null || !s.Admin)
				throw CHC16Comm.Error("An administrator session is needed", CHC16Comm.E_ACCESSDENIED);
			return s;
		}

		void UsersChanged(SessionData s, string what)
		{
			m_State.AddActivity(6, what, "", s.User, null, 0);
		}

		public string Users
		{
			get { lock (m_State.Sync) return string.Join("\n", m_State.Users.Select(u => string.Join("\t", u.ID, u.Name, u.FullName, u.Email, u.GroupID, u.Psw))); }
		}

		public void AddUser(string name, string fullName, string email, uint groupID, ulong psw, int sessionID)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				if (m_State.Users.Any(u => string.Equals(u.Name, name, StringComparison.OrdinalIgnoreCase)))
					throw CHC16Comm.Error("User " + name + " exists", CHC16Comm.E_INVALIDARG);
				if (!m_State.UserGroups.Any(g => g.ID == groupID))
					throw CHC16Comm.Error("Unknown user group " + groupID, CHC16Comm.E_INVALIDARG);
				m_State.Users.Add(new UserData { ID = m_State.Users.Count == 0 ? 1 : m_State.Users.Max(u => u.ID) + 1, Name = name, FullName = fullName, Email = email, GroupID = groupID, Psw = psw });
				UsersChanged(s, "Add user " + name);
			}
		}

		public void DeleteUser(uint userID, int sessionID)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				if (m_State.Users.RemoveAll(u => u.ID == userID) == 0)
					throw CHC16Comm.Error("Unknown user " + userID, CHC16Comm.E_INVALIDARG);
				UsersChanged(s, "Delete user " + userID);
			}
		}

		public void SetUserInfo(uint userID, string name, string fullName, string email, uint groupID, ulong psw, int sessionID)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				var u = m_State.Users.FirstOrDefault(x => x.ID == userID);
				if (u == null)
					throw CHC16Comm.Error("Unknown user " + userID, CHC16Comm.E_INVALIDARG);
				u.Name = name; u.FullName = fullName; u.Email = email; u.GroupID = groupID; u.Psw = psw;
				UsersChanged(s, "Change user " + name);
			}
		}

		/// <summary>Rows: ID, name, can discover, is admin.</summary>
		public string UserGroups
		{
			get { lock (m_State.Sync) return string.Join("\n", m_State.UserGroups.Select(g => string.Join("\t", g.ID, g.Name, g.CanDiscover, g.IsAdmin))); }
		}

		public void AddUserGroup(string name, int sessionID, out uint id)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				id = m_State.UserGroups.Count == 0 ? 1 : m_State.UserGroups.Max(g => g.ID) + 1;
				m_State.UserGroups.Add(new UserGroupData { ID = id, Name = name });
				UsersChanged(s, "Add user group " + name);
			}
		}

		public void DeleteUserGroup(uint groupID, int sessionID)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				if (m_State.Users.Any(u => u.GroupID == groupID))
					throw CHC16Comm.Error("User group " + groupID + " has users", CHC16Comm.E_FAIL);
				if (m_State.UserGroups.RemoveAll(g => g.ID == groupID) == 0)
					throw CHC16Comm.Error("Unknown user group " + groupID, CHC16Comm.E_INVALIDARG);
				UsersChanged(s, "Delete user group " + groupID);
			}
		}

		UserGroupData Group(uint id)
		{
			var g = m_State.UserGroups.FirstOrDefault(x => x.ID == id);
			if (g == null)
				throw CHC16Comm.Error("Unknown user group " + id, CHC16Comm.E_INVALIDARG);
			return g;
		}

		public void SetUserGroupCanDiscover(uint groupID, int sessionID, bool value)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				Group(groupID).CanDiscover = value;
				UsersChanged(s, "Discovery right of group " + groupID);
			}
		}

		public bool IsAdmin(uint groupID)
		{
			lock (m_State.Sync)
			{
				var g = m_State.UserGroups.FirstOrDefault(x => x.ID == groupID);
				return g != null && g.IsAdmin;
			}
		}

		/// <summary>Rows: unit type, node ID.</summary>
		public string get_UserGroupNmsWritePermissions(uint groupID)
		{
			lock (m_State.Sync)
				return string.Join("\n", Group(groupID).WritePermissions.Select(p => p.Item1 + "\t" + p.Item2));
		}

		public void AddUserGroupNmsWritePermission(int sessionID, uint groupID, uint unitType, ulong nodeID)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				Group(groupID).WritePermissions.Add(Tuple.Create(unitType, nodeID));
				UsersChanged(s, "Add write permission");
			}
		}

		public void EraseUserGroupNmsWritePermission(int sessionID, uint groupID, uint unitType, ulong nodeID)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				Group(groupID).WritePermissions.Remove(Tuple.Create(unitType, nodeID));
				UsersChanged(s, "Erase write permission");
			}
		}

		/// <summary>Replaces the group's permissions with the rows given (unit type \t node ID).</summary>
		public void SaveUserGroupNmsWritePermissions(int sessionID, uint groupID, string permissions)
		{
			lock (m_State.Sync)
			{
				var s = AdminSession(sessionID);
				var g = Group(groupID);
				g.WritePermissions.Clear();
				foreach (var row in (permissions ?? "").Split('\n').Where(r => r.Trim().Length != 0).Select(r => r.Split('\t')))
					g.WritePermissions.Add(Tuple.Create(uint.Parse(row[0]), ulong.Parse(row[1])));
				UsersChanged(s, "Save write permissions");
			}
		}

		public bool HasLocalPassport { get { return false; } }

		/// <summary>Loading a passport file needs a licence signed for this service: none is accepted.</summary>
		public void LocalSync(string file)
		{
			throw CHC16Comm.Error("The passport file is not valid for this service", CHC16Comm.E_ACCESSDENIED);
		}

		/// <summary>Imports users from an older user database: rows name \t full name \t e-mail \t group \t password hash.</summary>
		public void ImportUserProfileDatabase(string path)
		{
			if (!File.Exists(path))
				throw CHC16Comm.Error("User profile database not found: " + path, CHC16Comm.E_INVALIDARG);
			lock (m_State.Sync)
			{
				foreach (var row in File.ReadAllLines(path).Where(r => r.Trim().Length != 0).Select(r => r.Split('\t')))
					if (!m_State.Users.Any(u => string.Equals(u.Name, row[0], StringComparison.OrdinalIgnoreCase)))
						m_State.Users.Add(new UserData { ID = m_State.Users.Count == 0 ? 1 : m_State.Users.Max(u => u.ID) + 1, Name = row[0], FullName = row[1], Email = row[2], GroupID = uint.Parse(row[3]), Psw = ulong.Parse(row[4]) });
				m_State.Changed();
			}
		}

		/// <summary>No licence PIN is bound, and none can be (LicensePIN refuses every PIN).</summary>
		public bool HasValidLicensePIN { get { return false; } }

		public string LicensePIN
		{
			set { throw CHC16Comm.Error("Invalid licence PIN", CHC16Comm.E_ACCESSDENIED); }
		}

		public DateTime LicensePINExpiryDate { get { return DateTime.MinValue; } }
		public DateTime LicenseExpiryDate { get { return DateTime.MinValue; } }
		public string Customer { get { lock (m_State.Sync) return m_State.Setting("Customer", ""); } }
		public int NumberOfSnmpLicenses { get { return 0; } }
		public int NumberOfBackupLicenses { get { return 0; } }
		public int NumberOfLocalLicenses { get { return 0; } }
		public int NumberOfNetworkLicenses { get { return 0; } }
		public int NumberOfTrafficLicenses { get { return 0; } }
		public int NumberOfVsaLicenses { get { return 0; } }
		public ushort PassportVersion { get { return 0; } }
		public string DatabasePath { get { return Path.Combine(Path.GetDirectoryName(typeof(CH7Passport).Assembly.Location), ServiceState.DataFileName); } }
	}

	/// <summary>Synchronisation with the other VistaNET PCs: peers, chat and alerts.</summary>
	public class CH7Synchro
	{
		readonly ServiceState m_State;

		internal CH7Synchro(ServiceState state)
		{
			m_State = state;
		}

		public event Action<int, string> ChatMessage;
		public event Action<string> Alert;

		public string RemotePeers
		{
			get { lock (m_State.Sync) return m_State.Setting("RemotePeers", ""); }
			set { lock (m_State.Sync) { m_State.Settings["RemotePeers"] = value ?? ""; m_State.Changed(); } }
		}

		public string Torrents { get { return ""; } }
		public string get_Files(string hash) { return ""; }
		public string get_Scopes(int ip) { return ""; }

		/// <summary>Delivers the message to the peer at the address (to = its IPv4 address as an int in
		/// network byte order; 0 = every peer). The one service here is this machine's (loopback): its
		/// other connections get the message, from its address; a peer elsewhere is not reachable.</summary>
		public void SendChatMessage(int to, bool isSystem, string nick, string msg)
		{
			var address = new IPAddress(BitConverter.GetBytes(to));
			if (to != 0 && !IPAddress.IsLoopback(address))
				throw CHC16Comm.Error("Peer " + address + " is not reachable", CHC16Comm.E_FAIL);
			List<CHC16Comm> targets;
			int from = BitConverter.ToInt32(IPAddress.Loopback.GetAddressBytes(), 0);
			lock (m_State.Sync)
			{
				m_State.ChatLog.Add(Tuple.Create(from, msg));
				targets = m_State.Connections.Where(c => c.Synchro != this).ToList();
			}
			foreach (var c in targets)
				c.Synchro.RaiseChatMessage(from, (isSystem ? "" : nick + ": ") + msg);
		}

		internal void RaiseChatMessage(int from, string msg)
		{
			var h = ChatMessage;
			if (h != null) h(from, msg);
		}

		internal void RaiseAlert(string message)
		{
			var h = Alert;
			if (h != null) h(message);
		}
	}

	/// <summary>The communication monitor: raises the data the service reads from and writes to units.</summary>
	public class CHMonitor
	{
		readonly ServiceState m_State;
		uint m_Signature;

		public CHMonitor()
		{
			m_State = ServiceState.Instance;
			lock (m_State.Sync)
				m_State.Monitors.Add(this);
		}

		public event Action<string, string> DataRead;
		public event Action<string, string> DataWrite;
		public event Action<int> Message;

		public uint Signature { get { return m_Signature; } }

		public void FireMessage(int n)
		{
			m_Signature++;
			var h = Message;
			if (h != null) h(n);
		}

		internal void RaiseDataRead(string port, string data)
		{
			m_Signature++;
			var h = DataRead;
			if (h != null) h(port, data);
		}

		internal void RaiseDataWrite(string port, string data)
		{
			m_Signature++;
			var h = DataWrite;
			if (h != null) h(port, data);
		}
	}
}
