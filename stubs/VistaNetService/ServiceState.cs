// Stand-in for the VistaNetService Windows service (see README): the state the service keeps in
// memory - its network inventory, unit data, sessions, alarms, activities, ports and settings - read
// from the data file VistaNetService.network.txt beside this assembly. All CHC16Comm connections of
// the process share one state, as the clients of the one service do. It commands no devices.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Security.Cryptography;
using System.Text;
using System.Threading;

namespace VistaNetService
{
	internal sealed class UnitTypeData
	{
		public uint TypeID;
		public string Name;
		public List<GroupData> Groups = new List<GroupData>();
	}

	internal sealed class GroupData
	{
		public string Name;
		public short DependsOnPath;
		public bool NMS;
		public bool UsedForTraffic;
		public List<DatapointData> Datapoints = new List<DatapointData>();
	}

	internal sealed class AllowedValue
	{
		public string Value;
		public int Status;
		public byte Tag;
		public string Description;
	}

	internal sealed class DatapointData
	{
		public string Name;
		public int Type;
		public byte Access;
		public string Units;
		public string Description;
		public ushort NumberOfItems;
		/// <summary>The value of every item, or one per item separated by ';'.</summary>
		public string Default;
		public List<AllowedValue> Allowed = new List<AllowedValue>();
		public bool UsedForTraffic;
		public string InitDpName;
	}

	internal sealed class EntityData
	{
		public int PhysicalID;
		public string[] Row;      // the 13 inventory columns
		public int OperState;
		public int AlarmStatus;
		public string Name { get { return Row[3]; } }
		public string VendorType { get { return Row[2]; } }
	}

	internal sealed class UnitData
	{
		public EntityData Entity;
		public string Address;
		public string DiscoveryAddress;
		public byte Side;
		public bool Sdh;
		public string TypeName;
		public uint TypeID;
		public byte Option;
		public string CustomControl;
		public bool UsedForTraffic;
		public string PathElements;
		public string PathElementsAsStrings;
		public string NodeName;
		public ulong NodeID;
		public DateTime Time;
		public string Firmware;
		/// <summary>Values per group, datapoint and item.</summary>
		public List<List<string[]>> Values = new List<List<string[]>>();
		public HashSet<int> Subscribed = new HashSet<int>();
	}

	internal sealed class NodeData
	{
		public EntityData Entity;
		public ulong NodeID;
		public int X, Y;
		public ulong LeftStatus, RightStatus, RightNodeID;
		public int MaxHops;
		public ulong DefaultTie;
		public Dictionary<ulong, Tuple<int, int, string>> Ties = new Dictionary<ulong, Tuple<int, int, string>>();
	}

	internal sealed class RingData
	{
		public EntityData Entity;
		public ulong ID;
		public short SysX, SysY;
		public uint Signature;
	}

	internal sealed class AlarmData
	{
		public ulong LogID, ID, SetAt, ClearedAt;
		public string Address, UnitType, Description, Value, UnitName;
		public uint Priority, RepeatCount;

		public string ToRow()
		{
			return string.Join("\t", LogID, ID, SetAt, ClearedAt, Address, UnitType, Description, Value, Priority, RepeatCount, UnitName);
		}
	}

	internal sealed class ActivityData
	{
		public ulong ID;
		public uint Action;
		public DateTime StartedAt, EndedAt;
		public string Address, Unit, UserID, Description, Details;
		public bool Local, Successful;
		public uint IP;
		public ulong NodeID;
	}

	internal sealed class UserData
	{
		public uint ID;
		public string Name, FullName, Email;
		public uint GroupID;
		public ulong Psw;
	}

	internal sealed class UserGroupData
	{
		public uint ID;
		public string Name;
		public bool CanDiscover, IsAdmin;
		public HashSet<Tuple<uint, ulong>> WritePermissions = new HashSet<Tuple<uint, ulong>>();
	}

	internal sealed class SessionData
	{
		public int ID;
		public string User;
		public bool Admin, Discover;
		public DateTime Expires;
	}

	internal sealed class PortData
	{
		public uint Number;
		public string Name;
		public bool Enabled, Vsa, Opened;
		public string Address;
		public int LocalUnitID;
		public int Status, Error;
		public string CssuUser;
		public int CssuProgress;
		public DateTime CssuExpire;
		public string CssuMessage = "Not logged in";
	}

	internal sealed class DiscoveryData
	{
		public uint ID;
		public int State;
		public uint Units, Nodes, FailedNodes, Progress;
		public string Range;
		public bool Erase;
	}

	/// <summary>The service's state. Every change moves Signature and the stamp of what changed.</summary>
	internal sealed class ServiceState
	{
		public const string DataFileName = "VistaNetService.network.txt";

		/// <summary>Value status that raises an alarm when a datapoint takes the value.</summary>
		public const int AlarmStatusValue = 2;

		static ServiceState s_Instance;
		static readonly object s_InstanceLock = new object();

		public static ServiceState Instance
		{
			get
			{
				lock (s_InstanceLock)
				{
					if (s_Instance == null)
						s_Instance = new ServiceState(Path.Combine(Path.GetDirectoryName(typeof(ServiceState).Assembly.Location), DataFileName));
					return s_Instance;
				}
			}
		}

		public readonly object Sync = new object();

		public uint Signature = 1;
		public uint InventorySignature = 1, ActiveAlarmSignature = 1, ActivitySignature = 1, AlarmLogSignature = 1,
			AlarmHistorySignature = 1, InfoSignature = 1, LocalConnectionSignature = 1, VsaLicenseSignature = 1, ErrorMessageSignature = 1;
		public ulong InventoryLastChanged, InventoryStateLastChanged, DiscoveryStateLastChanged;

		public readonly List<EntityData> Entities = new List<EntityData>();
		public readonly Dictionary<string, UnitData> Units = new Dictionary<string, UnitData>();
		public readonly Dictionary<string, NodeData> Nodes = new Dictionary<string, NodeData>();
		public readonly Dictionary<string, RingData> Rings = new Dictionary<string, RingData>();
		public readonly Dictionary<uint, UnitTypeData> UnitTypes = new Dictionary<uint, UnitTypeData>();
		public readonly List<AlarmData> Alarms = new List<AlarmData>();
		public readonly List<string> Alerts = new List<string>();
		public readonly List<ActivityData> Activities = new List<ActivityData>();
		public readonly List<UserData> Users = new List<UserData>();
		public readonly List<UserGroupData> UserGroups = new List<UserGroupData>();
		public readonly Dictionary<int, SessionData> Sessions = new Dictionary<int, SessionData>();
		public readonly List<PortData> Ports = new List<PortData>();
		public readonly Dictionary<uint, string> TapiLines = new Dictionary<uint, string>();
		public readonly List<DiscoveryData> Discoveries = new List<DiscoveryData>();
		public readonly List<Tuple<DateTime, uint, string>> ErrorMessages = new List<Tuple<DateTime, uint, string>>();
		public readonly Dictionary<string, string> Settings = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
		public readonly List<CHC16Comm> Connections = new List<CHC16Comm>();
		public readonly List<CHMonitor> Monitors = new List<CHMonitor>();
		public readonly List<Tuple<int, string>> ChatLog = new List<Tuple<int, string>>();
		int m_NextSession = 1;

		ServiceState(string file)
		{
			Load(file);
			InventoryLastChanged = InventoryStateLastChanged = DiscoveryStateLastChanged = Now();
		}

		public static ulong Now()
		{
			return (ulong)((DateTime.UtcNow - new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).Ticks / 10);
		}

		public static ulong UnixSeconds(DateTime t)
		{
			return (ulong)Math.Max(0, (t.ToUniversalTime() - new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).TotalSeconds);
		}

		/// <summary>The hash the old login call sends: first 8 bytes of the SHA-1 of the UTF-16 text.</summary>
		public static ulong Hash(string password)
		{
			using (var sha = SHA1.Create())
				return BitConverter.ToUInt64(sha.ComputeHash(Encoding.Unicode.GetBytes(password ?? "")), 0);
		}

		#region data file

		void Load(string file)
		{
			var sections = new Dictionary<string, List<string[]>>(StringComparer.OrdinalIgnoreCase);
			List<string[]> current = null;
			foreach (var raw in File.ReadAllLines(file))
			{
				var line = raw.TrimEnd('\r');
				if (line.Trim().Length == 0 || line.StartsWith("#"))
					continue;
				if (line.StartsWith("["))
				{
					current = new List<string[]>();
					sections[line.Trim().Trim('[', ']')] = current;
					continue;
				}
				if (current == null)
					throw new InvalidDataException("data outside a section in " + file);
				current.Add(line.Split('\t'));
			}
			Func<string, List<string[]>> section = name => sections.ContainsKey(name) ? sections[name] : new List<string[]>();

			foreach (var r in section("settings"))
				Settings[r[0]] = r.Length > 1 ? r[1] : "";
			foreach (var r in section("unittypes"))
				UnitTypes[uint.Parse(r[0])] = new UnitTypeData { TypeID = uint.Parse(r[0]), Name = r[1] };
			foreach (var r in section("groups"))
				UnitTypes[uint.Parse(r[0])].Groups.Add(new GroupData { Name = r[1], DependsOnPath = short.Parse(r[2]), NMS = r[3] == "1", UsedForTraffic = r[4] == "1" });
			foreach (var r in section("datapoints"))
			{
				var dp = new DatapointData
				{
					Name = r[2], Type = int.Parse(r[3]), Access = byte.Parse(r[4]), Units = r[5], Description = r[6],
					NumberOfItems = ushort.Parse(r[7]), Default = r[8], UsedForTraffic = r[10] == "1", InitDpName = r[11]
				};
				if (r[9].Length != 0)
				{
					byte tag = 0;
					foreach (var a in r[9].Split('|'))
					{
						var p = a.Split('=');
						dp.Allowed.Add(new AllowedValue { Value = p[0], Status = p.Length > 1 ? int.Parse(p[1]) : 0, Tag = p.Length > 3 ? byte.Parse(p[3]) : tag++, Description = p.Length > 2 ? p[2] : p[0] });
					}
				}
				UnitTypes[uint.Parse(r[0])].Groups[int.Parse(r[1])].Datapoints.Add(dp);
			}
			foreach (var r in section("inventory"))
			{
				if (r.Length != 13)
					throw new InvalidDataException("inventory row with " + r.Length + " columns");
				Entities.Add(new EntityData { PhysicalID = int.Parse(r[0]), Row = r, OperState = 1, AlarmStatus = 0 });
			}
			foreach (var r in section("state"))
			{
				var e = Entity(int.Parse(r[0]));
				e.OperState = int.Parse(r[1]);
				e.AlarmStatus = int.Parse(r[2]);
			}
			foreach (var r in section("rings"))
				Rings[r[0]] = new RingData { Entity = EntityByName(r[0]), ID = ulong.Parse(r[1]), SysX = short.Parse(r[2]), SysY = short.Parse(r[3]) };
			foreach (var r in section("nodes"))
			{
				var n = new NodeData
				{
					Entity = EntityByName(r[0]), NodeID = ulong.Parse(r[1]), X = int.Parse(r[2]), Y = int.Parse(r[3]),
					LeftStatus = ulong.Parse(r[4]), RightStatus = ulong.Parse(r[5]), RightNodeID = ulong.Parse(r[6])
				};
				Nodes[r[0]] = n;
			}
			foreach (var r in section("ties"))
			{
				var n = Nodes[r[0]];
				var tie = ulong.Parse(r[1]);
				n.Ties[tie] = Tuple.Create(int.Parse(r[2]), int.Parse(r[3]), r[4].Replace('|', '\t').Replace(';', '\n'));
				if (n.DefaultTie == 0)
					n.DefaultTie = tie;
			}
			foreach (var r in section("units"))
			{
				var e = EntityByName(r[0]);
				var u = new UnitData
				{
					Entity = e, Address = r[1], DiscoveryAddress = r[2], Side = byte.Parse(r[3]), Sdh = r[4] == "1",
					TypeID = uint.Parse(r[5]), Option = byte.Parse(r[6]), CustomControl = r[7], UsedForTraffic = r[8] == "1",
					PathElements = r[9].Replace(' ', '\n'), PathElementsAsStrings = r[10].Replace(' ', '\n'), NodeName = r[11],
					Time = DateTime.Now, Firmware = e.Row[5]
				};
				u.TypeName = UnitTypes[u.TypeID].Name;
				u.NodeID = Nodes.ContainsKey(u.NodeName) ? Nodes[u.NodeName].NodeID : 0;
				foreach (var g in UnitTypes[u.TypeID].Groups)
					u.Values.Add(g.Datapoints.Select(d => d.Default.Contains(';') ? d.Default.Split(';') : Enumerable.Repeat(d.Default, d.NumberOfItems).ToArray()).ToList());
				Units[r[0]] = u;
			}
			foreach (var r in section("alarms"))
				Alarms.Add(new AlarmData
				{
					LogID = ulong.Parse(r[0]), ID = ulong.Parse(r[1]), SetAt = ulong.Parse(r[2]), ClearedAt = ulong.Parse(r[3]), Address = r[4],
					UnitType = r[5], Description = r[6], Value = r[7], Priority = uint.Parse(r[8]), RepeatCount = uint.Parse(r[9]), UnitName = r[10]
				});
			foreach (var r in section("activities"))
				Activities.Add(new ActivityData
				{
					ID = ulong.Parse(r[0]), Action = uint.Parse(r[1]), StartedAt = FromUnix(r[2]), EndedAt = FromUnix(r[3]), Address = r[4], Unit = r[5],
					UserID = r[6], Local = r[7] == "1", Successful = r[8] == "1", Description = r[9], Details = r[10], IP = uint.Parse(r[11]), NodeID = ulong.Parse(r[12])
				});
			foreach (var r in section("usergroups"))
				UserGroups.Add(new UserGroupData { ID = uint.Parse(r[0]), Name = r[1], CanDiscover = r[2] == "1", IsAdmin = r[3] == "1" });
			foreach (var r in section("users"))
				Users.Add(new UserData { ID = uint.Parse(r[0]), Name = r[1], FullName = r[2], Email = r[3], GroupID = uint.Parse(r[4]), Psw = Hash(r[5]) });
			foreach (var r in section("ports"))
				Ports.Add(new PortData { Number = uint.Parse(r[0]), Name = r[1], Enabled = r[2] == "1", Vsa = r[3] == "1", Address = r[4], LocalUnitID = int.Parse(r[5]) });
			foreach (var r in section("tapilines"))
				TapiLines[uint.Parse(r[0])] = r[1];
		}

		static DateTime FromUnix(string s)
		{
			return new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddSeconds(double.Parse(s)).ToLocalTime();
		}

		#endregion

		#region discovery (callers hold Sync)

		/// <summary>Entities erased from the inventory, with the unit, node or ring data they had; a
		/// later discovery of their range finds them in the network again.</summary>
		readonly List<Tuple<EntityData, UnitData, NodeData, RingData>> m_Erased = new List<Tuple<EntityData, UnitData, NodeData, RingData>>();

		IEnumerable<EntityData> Subtree(EntityData top, IEnumerable<EntityData> all)
		{
			var ids = new HashSet<string> { top.PhysicalID.ToString() };
			var result = new List<EntityData> { top };
			bool added = true;
			while (added)
			{
				added = false;
				foreach (var e in all.Where(x => !result.Contains(x) && x.Row[11].Split(' ').Any(ids.Contains)).ToList())
				{
					result.Add(e);
					ids.Add(e.PhysicalID.ToString());
					added = true;
				}
			}
			return result;
		}

		/// <summary>The tops of a range: the named node or ring, or all rings for "".</summary>
		IEnumerable<EntityData> RangeTops(string range, IEnumerable<EntityData> all)
		{
			if (string.IsNullOrEmpty(range))
				return all.Where(e => Rings.ContainsKey(e.Name)).ToList();
			return all.Where(e => e.Name == range).ToList();
		}

		/// <summary>Forgets the range's entities (erase inventory); returns the nodes and units erased.</summary>
		public Tuple<uint, uint> Erase(string range)
		{
			uint nodes = 0, units = 0;
			foreach (var top in RangeTops(range, Entities))
				foreach (var e in Subtree(top, Entities).ToList())
				{
					UnitData u; NodeData n; RingData r;
					Units.TryGetValue(e.Name, out u);
					Nodes.TryGetValue(e.Name, out n);
					Rings.TryGetValue(e.Name, out r);
					m_Erased.Add(Tuple.Create(e, u, n, r));
					Entities.Remove(e);
					Units.Remove(e.Name);
					Nodes.Remove(e.Name);
					Rings.Remove(e.Name);
					nodes += n != null ? 1u : 0u;
					units += u != null ? 1u : 0u;
				}
			if (nodes + units != 0)
				InventoryChanged();
			return Tuple.Create(nodes, units);
		}

		/// <summary>Finds the erased entities under the range (a known or erased ring or node) in the
		/// network again; returns the nodes and units found.</summary>
		public Tuple<uint, uint> Discover(string range)
		{
			uint nodes = 0, units = 0;
			var erased = m_Erased.Select(x => x.Item1).ToList();
			var found = string.IsNullOrEmpty(range) ? erased : RangeTops(range, Entities.Concat(erased)).SelectMany(top => Subtree(top, erased)).Where(erased.Contains).Distinct().ToList();
			foreach (var e in found)
				{
					var x = m_Erased.First(t => t.Item1 == e);
					m_Erased.Remove(x);
					Entities.Add(e);
					if (x.Item2 != null) { Units[e.Name] = x.Item2; units++; }
					if (x.Item3 != null) { Nodes[e.Name] = x.Item3; nodes++; }
					if (x.Item4 != null) Rings[e.Name] = x.Item4;
				}
			if (nodes + units != 0)
			{
				Entities.Sort((a, b) => a.PhysicalID.CompareTo(b.PhysicalID));
				InventoryChanged();
			}
			return Tuple.Create(nodes, units);
		}

		Timer m_DiscoveryTimer;

		/// <summary>Queues a discovery. The service runs one at a time, a step every quarter second:
		/// queued, running (progress in quarters), then done with the range erased or discovered.
		/// One that is stopped (or failed) meanwhile is left as it is.</summary>
		public void AddDiscovery(DiscoveryData d)
		{
			Discoveries.Add(d);
			DiscoveryChanged();
			if (m_DiscoveryTimer == null)
				m_DiscoveryTimer = new Timer(_ => { lock (Sync) DiscoveryStep(); }, null, 250, 250);
		}

		void DiscoveryStep()
		{
			var d = Discoveries.FirstOrDefault(x => x.State == 1) ?? Discoveries.FirstOrDefault(x => x.State == 0);
			if (d == null)
				return;
			if (d.State == 0)
				d.State = 1;
			else if ((d.Progress += 25) >= 100)
			{
				var found = d.Erase ? Erase(d.Range) : Discover(d.Range);
				d.Nodes = found.Item1;
				d.Units = found.Item2;
				d.State = 2;
			}
			DiscoveryChanged();
		}

		public void DiscoveryChanged()
		{
			DiscoveryStateLastChanged = Math.Max(Now(), DiscoveryStateLastChanged + 1);
			Changed();
		}

		#endregion

		#region lookups and changes (callers hold Sync)

		public EntityData Entity(int id)
		{
			var e = Entities.FirstOrDefault(x => x.PhysicalID == id);
			if (e == null)
				throw new KeyNotFoundException("no entity " + id);
			return e;
		}

		public EntityData EntityByName(string name)
		{
			var e = Entities.FirstOrDefault(x => x.Name == name);
			if (e == null)
				throw new KeyNotFoundException("no entity named " + name);
			return e;
		}

		public string Setting(string key, string def)
		{
			string v;
			return Settings.TryGetValue(key, out v) ? v : def;
		}

		/// <summary>Moves the overall signature and wakes SignatureWait.</summary>
		public void Changed()
		{
			Signature++;
			Monitor.PulseAll(Sync);
		}

		public void InventoryChanged()
		{
			InventorySignature++;
			InventoryLastChanged = Math.Max(Now(), InventoryLastChanged + 1);
			Changed();
		}

		public void StateChanged()
		{
			InventoryStateLastChanged = Math.Max(Now(), InventoryStateLastChanged + 1);
			Changed();
		}

		public SessionData ValidSession(int id)
		{
			SessionData s;
			if (id != 0 && Sessions.TryGetValue(id, out s) && s.Expires > DateTime.Now)
				return s;
			return null;
		}

		public SessionData OpenSession(UserData user, uint seconds)
		{
			var group = UserGroups.FirstOrDefault(g => g.ID == user.GroupID);
			var s = new SessionData
			{
				ID = m_NextSession++, User = user.Name, Admin = group != null && group.IsAdmin,
				Discover = group != null && (group.IsAdmin || group.CanDiscover), Expires = DateTime.Now.AddSeconds(seconds == 0 ? 600 : seconds)
			};
			Sessions[s.ID] = s;
			AddActivity(1, "Login", user.Name, s.User, null, 0);
			return s;
		}

		public void AddActivity(uint action, string description, string details, string user, UnitData unit, ulong nodeID)
		{
			var now = DateTime.Now;
			Activities.Add(new ActivityData
			{
				ID = Activities.Count == 0 ? 1 : Activities.Max(a => a.ID) + 1, Action = action, StartedAt = now, EndedAt = now,
				Address = unit != null ? unit.Address : "", Unit = unit != null ? unit.Entity.Name : "", UserID = user ?? "",
				Local = true, Successful = true, Description = description ?? "", Details = details ?? "", IP = 0,
				NodeID = unit != null ? unit.NodeID : nodeID
			});
			ActivitySignature++;
			Changed();
		}

		/// <summary>Raises the alarm (or counts a repeat of the active one) for a unit's datapoint value.</summary>
		public void RaiseAlarm(UnitData unit, string description, string value, uint priority)
		{
			var active = Alarms.FirstOrDefault(a => a.ClearedAt == 0 && a.UnitName == unit.Entity.Name && a.Description == description);
			if (active != null)
				active.RepeatCount++;
			else
				Alarms.Add(new AlarmData
				{
					LogID = Alarms.Count == 0 ? 1 : Alarms.Max(a => a.LogID) + 1, ID = unit.NodeID, SetAt = UnixSeconds(DateTime.Now), ClearedAt = 0,
					Address = unit.Address, UnitType = unit.TypeName, Description = description, Value = value, Priority = priority, RepeatCount = 1,
					UnitName = unit.Entity.Name
				});
			Alerts.Add(string.Format("Alarm set: {0} {1} {2}", unit.Entity.Name, description, value));
			AlarmsChanged(unit);
		}

		public void ClearAlarm(UnitData unit, string description)
		{
			var cleared = false;
			foreach (var a in Alarms.Where(a => a.ClearedAt == 0 && a.UnitName == unit.Entity.Name && a.Description == description))
			{
				a.ClearedAt = Math.Max(a.SetAt, UnixSeconds(DateTime.Now));
				cleared = true;
			}
			if (!cleared)
				return;
			Alerts.Add(string.Format("Alarm cleared: {0} {1}", unit.Entity.Name, description));
			AlarmsChanged(unit);
		}

		/// <summary>The unit's alarm status follows its active alarms (major bit); its node's likewise.</summary>
		void AlarmsChanged(UnitData unit)
		{
			const int major = 4;
			var active = Alarms.Any(a => a.ClearedAt == 0 && a.UnitName == unit.Entity.Name);
			unit.Entity.AlarmStatus = active ? unit.Entity.AlarmStatus | major : unit.Entity.AlarmStatus & ~major;
			NodeData node;
			if (Nodes.TryGetValue(unit.NodeName, out node))
			{
				var nodeActive = Alarms.Any(a => a.ClearedAt == 0 && Units.ContainsKey(a.UnitName) && Units[a.UnitName].NodeName == unit.NodeName);
				node.Entity.AlarmStatus = nodeActive ? node.Entity.AlarmStatus | major : node.Entity.AlarmStatus & ~major;
			}
			ActiveAlarmSignature++;
			AlarmLogSignature++;
			AlarmHistorySignature++;
			InventoryStateLastChanged = Math.Max(Now(), InventoryStateLastChanged + 1);
			Changed();
		}

		#endregion
	}
}
