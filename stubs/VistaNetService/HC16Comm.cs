// Stand-in for the VistaNetService COM server object CHC16Comm (ProgId HC16Server.HC16Comm; see
// README). There is no COM here: the client creates it with new, and each instance is one client
// connection to the shared ServiceState. Data go out as the service's TSV strings (rows '\n',
// columns '\t'); errors come back as COMException with an HRESULT, as from the real server.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;
using System.Threading;
using System.Xml;
using System.Xml.Linq;

namespace VistaNetService
{
	[ComVisible(true)]
	[ProgId("HC16Server.HC16Comm")]
	public class CHC16Comm
	{
		internal const int E_INVALIDARG = unchecked((int)0x80070057);
		internal const int E_ACCESSDENIED = unchecked((int)0x80070005);
		internal const int E_FAIL = unchecked((int)0x80004005);
		/// <summary>HRESULTs of a refused logon (low 16 bits as SessionDlg decodes them).</summary>
		internal const int ERROR_LOGON_FAILURE = unchecked((int)0x8007052E);
		internal const int ERROR_ACCOUNT_NOT_IN_DATABASE = unchecked((int)0x8007012F);

		readonly ServiceState m_State;
		int m_SessionID;

		public CHC16Comm()
		{
			m_State = ServiceState.Instance;
			lock (m_State.Sync)
				m_State.Connections.Add(this);
			Passport = new CH7Passport(m_State);
			Synchro = new CH7Synchro(m_State);
		}

		public event Action<int, int, int> ModemStateChanged;
		public event Action ServiceStoped;
		public event Action<string> TextToConsole;

		internal void RaiseTextToConsole(string text)
		{
			var h = TextToConsole;
			if (h != null) h(text);
		}

		internal void RaiseModemStateChanged(int connection, int state, int error)
		{
			var h = ModemStateChanged;
			if (h != null) h(connection, state, error);
		}

		internal static COMException Error(string message, int hr)
		{
			return new COMException(message, hr);
		}

		public CH7Passport Passport { get; private set; }
		public CH7Synchro Synchro { get; private set; }

		/// <summary>Unit type table, rows type ID \t name.</summary>
		public string UnitTypes
		{
			get { lock (m_State.Sync) return string.Join("\n", m_State.UnitTypes.Values.Select(t => t.TypeID + "\t" + t.Name)); }
		}

		#region change detection

		public uint Signature { get { lock (m_State.Sync) return m_State.Signature; } }

		/// <summary>Blocks until the signature differs from last (at most half a second) and returns it.</summary>
		public uint SignatureWait(uint last)
		{
			lock (m_State.Sync)
			{
				if (m_State.Signature == last)
					Monitor.Wait(m_State.Sync, 500);
				return m_State.Signature;
			}
		}

		public uint InventorySignature { get { lock (m_State.Sync) return m_State.InventorySignature; } }
		public uint ActiveAlarmSignature { get { lock (m_State.Sync) return m_State.ActiveAlarmSignature; } }
		public uint ActivitySignature { get { lock (m_State.Sync) return m_State.ActivitySignature; } }
		public uint AlarmLogSignature { get { lock (m_State.Sync) return m_State.AlarmLogSignature; } }
		public uint AlarmHistorySignature { get { lock (m_State.Sync) return m_State.AlarmHistorySignature; } }
		public uint InfoSignature { get { lock (m_State.Sync) return m_State.InfoSignature; } }
		public uint LocalConnectionSignature { get { lock (m_State.Sync) return m_State.LocalConnectionSignature; } }
		public uint VsaLicenseSignature { get { lock (m_State.Sync) return m_State.VsaLicenseSignature; } }
		public uint ErrorMessageSignature { get { lock (m_State.Sync) return m_State.ErrorMessageSignature; } }

		#endregion

		#region inventory

		public ulong InventoryLastChanged { get { lock (m_State.Sync) return m_State.InventoryLastChanged; } }

		public string Inventory
		{
			get { lock (m_State.Sync) return string.Join("\n", m_State.Entities.Select(e => string.Join("\t", e.Row))); }
		}

		public ulong InventoryStateLastChanged { get { lock (m_State.Sync) return m_State.InventoryStateLastChanged; } }

		public string InventoryState
		{
			get { lock (m_State.Sync) return string.Join("\n", m_State.Entities.Select(e => e.PhysicalID + "\t" + e.OperState + "\t" + e.AlarmStatus)); }
		}

		public CH7Unit GetUnitByPhysicalName(string name)
		{
			lock (m_State.Sync)
				return name != null && m_State.Units.ContainsKey(name) ? new CH7Unit(m_State, m_State.Units[name]) : null;
		}

		public CH7Node GetNodeByName(string name)
		{
			lock (m_State.Sync)
				return name != null && m_State.Nodes.ContainsKey(name) ? new CH7Node(m_State, m_State.Nodes[name]) : null;
		}

		public CH7Ring GetRingByName(string name)
		{
			lock (m_State.Sync)
				return name != null && m_State.Rings.ContainsKey(name) ? new CH7Ring(m_State, m_State.Rings[name]) : null;
		}

		public void SetAlias(int physicalID, string alias)
		{
			lock (m_State.Sync)
			{
				EntityData e;
				try { e = m_State.Entity(physicalID); }
				catch (KeyNotFoundException ex) { throw Error(ex.Message, E_INVALIDARG); }
				e.Row[8] = (alias ?? "").Replace('\t', ' ').Replace('\n', ' ');
				m_State.InventoryChanged();
			}
		}

		#endregion

		#region datapoints

		/// <summary>Stores a value of a unit's datapoint. It needs a valid config session; a value whose
		/// status is Alarm raises an alarm for the unit, another value of that datapoint clears it. The
		/// value is logged as a Configuration activity of the unit (datapoint [item], value).</summary>
		public void SetDatapointValue(string unitName, uint group, uint dp, uint item, int sessionID, string value)
		{
			lock (m_State.Sync)
			{
				var session = m_State.ValidSession(sessionID);
				if (session == null)
					throw Error("No valid configuration session", E_ACCESSDENIED);
				UnitData unit;
				if (unitName == null || !m_State.Units.TryGetValue(unitName, out unit))
					throw Error("Unknown unit " + unitName, E_INVALIDARG);
				var type = m_State.UnitTypes[unit.TypeID];
				if (group >= type.Groups.Count || dp >= type.Groups[(int)group].Datapoints.Count || item >= type.Groups[(int)group].Datapoints[(int)dp].NumberOfItems)
					throw Error(string.Format("Unknown datapoint {0}/{1}/{2} of unit {3}", group, dp, item, unitName), E_INVALIDARG);
				var data = type.Groups[(int)group].Datapoints[(int)dp];
				if ((data.Access & 2) == 0)
					throw Error("Datapoint " + data.Name + " is read-only", E_ACCESSDENIED);
				if (data.Allowed.Count != 0 && !data.Allowed.Any(a => a.Value == value))
					throw Error("Value " + value + " not allowed for " + data.Name, E_INVALIDARG);
				unit.Values[(int)group][(int)dp][item] = value;
				m_State.AddActivity(2, string.Format("{0} [{1}]", data.Name, item), value, session.User, unit, 0);
				m_State.InfoSignature++;
				m_State.Changed();
				foreach (var mon in m_State.Monitors.ToList())
					mon.RaiseDataWrite(unit.Address, string.Format("{0}.{1}[{2}]={3}", data.Name, group, item, value));
				var allowed = data.Allowed.FirstOrDefault(a => a.Value == value);
				var description = data.Name + " alarm";
				if (allowed != null && allowed.Status == ServiceState.AlarmStatusValue)
					m_State.RaiseAlarm(unit, description, value, 2);
				else
					m_State.ClearAlarm(unit, description);
			}
		}

		/// <summary>Ends a configuration; its values were logged as they were written.</summary>
		public void ConfigureDone(bool updatePhysLoc)
		{
		}

		#endregion

		#region alerts

		public uint AlertCount { get { lock (m_State.Sync) return (uint)m_State.Alerts.Count; } }

		public string GetAlerts(uint since)
		{
			lock (m_State.Sync)
				return string.Join("\n", m_State.Alerts.Skip((int)Math.Min(since, (uint)m_State.Alerts.Count)));
		}

		#endregion

		#region sessions

		/// <summary>Opens a config session for a user of the passport. A linked account
		/// ("L/&lt;NT|AD&gt;/&lt;domain&gt;\&lt;user&gt;") is the domain's to check, which the stand-in cannot: it takes any
		/// non-empty password. Otherwise a password that does not match gives session 0 and the
		/// logon-failure HRESULT, an unknown account the not-in-database one.</summary>
		public void CreateConfigSession(string domain, string user, string psw, uint seconds, out int sessionID, out int passwordSessionID)
		{
			lock (m_State.Sync)
			{
				var account = (domain ?? "") + "\\" + (user ?? "").Trim();
				var linked = m_State.Users.FirstOrDefault(x =>
				{
					var parts = x.Name.Split(new[] { '/' }, 3);
					return parts.Length == 3 && parts[0] == "L" && string.Equals(parts[2], account, StringComparison.OrdinalIgnoreCase);
				});
				if (linked != null)
				{
					sessionID = 0;
					passwordSessionID = string.IsNullOrEmpty(psw) ? ERROR_LOGON_FAILURE : 0;
					if (passwordSessionID == 0)
						OpenSession(linked, seconds, out sessionID);
					return;
				}
			}
			CreateSession(user, ServiceState.Hash(psw), seconds, out sessionID, out passwordSessionID);
		}

		void OpenSession(UserData u, uint seconds, out int sessionID)
		{
			if (m_SessionID != 0)
				m_State.Sessions.Remove(m_SessionID);
			m_SessionID = sessionID = m_State.OpenSession(u, seconds).ID;
		}

		public void CreateConfigSessionOld(string user, ulong psw, uint seconds, out int sessionID)
		{
			int hr;
			CreateSession(user, psw, seconds, out sessionID, out hr);
		}

		void CreateSession(string user, ulong psw, uint seconds, out int sessionID, out int hr)
		{
			lock (m_State.Sync)
			{
				sessionID = 0;
				var u = m_State.Users.FirstOrDefault(x => string.Equals(x.Name, (user ?? "").Trim(), StringComparison.OrdinalIgnoreCase));
				if (u == null)
				{
					hr = ERROR_ACCOUNT_NOT_IN_DATABASE;
					return;
				}
				if (u.Psw != psw)
				{
					hr = ERROR_LOGON_FAILURE;
					return;
				}
				hr = 0;
				OpenSession(u, seconds, out sessionID);
			}
		}

		/// <summary>IsAdminSession.</summary>
		public bool this[int sessionID]
		{
			get { lock (m_State.Sync) { var s = m_State.ValidSession(sessionID); return s != null && s.Admin; } }
		}

		public bool get_IsDiscoverEnabledSession(int sessionID)
		{
			lock (m_State.Sync) { var s = m_State.ValidSession(sessionID); return s != null && s.Discover; }
		}

		public int GetSessionID()
		{
			lock (m_State.Sync) return m_State.ValidSession(m_SessionID) != null ? m_SessionID : 0;
		}

		public string GetSessionUser()
		{
			lock (m_State.Sync) { var s = m_State.ValidSession(m_SessionID); return s != null ? s.User : ""; }
		}

		public void KillConfigSession()
		{
			lock (m_State.Sync)
			{
				if (m_State.Sessions.Remove(m_SessionID))
					m_State.Changed();
				m_SessionID = 0;
			}
		}

		public DateTime SessionExpireTime()
		{
			lock (m_State.Sync) { var s = m_State.ValidSession(m_SessionID); return s != null ? s.Expires : DateTime.MinValue; }
		}

		#endregion

		#region activities and alarms

		public void LogActivity(uint action, string description, string details)
		{
			lock (m_State.Sync)
			{
				var s = m_State.ValidSession(m_SessionID);
				m_State.AddActivity(action, description, details, s != null ? s.User : Environment.UserName, null, 0);
			}
		}

		static bool InRange(ulong id, ulong start, ulong end)
		{
			return (start == 0 && end == 0) || (id >= start && id <= end);
		}

		public IEnumerable get_HistoricalActivities(ulong startNode, ulong endNode, DateTime from, DateTime to)
		{
			lock (m_State.Sync)
				return m_State.Activities.Where(a => InRange(a.NodeID, startNode, endNode) && a.StartedAt >= from && a.StartedAt <= to)
					.Select(a => new CH7Activity(a)).ToList();
		}

		public string GetActiveAlarms(ulong startNode, ulong endNode)
		{
			lock (m_State.Sync)
				return string.Join("\n", m_State.Alarms.Where(a => a.ClearedAt == 0 && InRange(a.ID, startNode, endNode)).Select(a => a.ToRow()));
		}

		/// <summary>Alarms set between the dates; grouped, repeats of one alarm (same ID and
		/// description) fold into the latest with their counts summed.</summary>
		public string get_HistoricalAlarms(ulong startNode, ulong endNode, DateTime from, DateTime to, bool groupRepeating)
		{
			lock (m_State.Sync)
			{
				ulong f = ServiceState.UnixSeconds(from), t = ServiceState.UnixSeconds(to);
				var alarms = m_State.Alarms.Where(a => InRange(a.ID, startNode, endNode) && a.SetAt >= f && a.SetAt <= t).ToList();
				if (groupRepeating)
					alarms = alarms.GroupBy(a => Tuple.Create(a.ID, a.Description)).Select(g =>
					{
						var last = g.OrderBy(a => a.SetAt).Last();
						return new AlarmData
						{
							LogID = last.LogID, ID = last.ID, SetAt = last.SetAt, ClearedAt = last.ClearedAt, Address = last.Address, UnitType = last.UnitType,
							Description = last.Description, Value = last.Value, Priority = last.Priority, RepeatCount = (uint)g.Sum(a => a.RepeatCount), UnitName = last.UnitName
						};
					}).ToList();
				return string.Join("\n", alarms.OrderBy(a => a.SetAt).Select(a => a.ToRow()));
			}
		}

		public uint AlarmCount { get { lock (m_State.Sync) return (uint)m_State.Alarms.Count(a => a.ClearedAt == 0); } }

		/// <summary>Days (unix seconds, midnight UTC) with alarms (type 0) or activities (other types).</summary>
		public string get_HistoryDays(byte type)
		{
			lock (m_State.Sync)
			{
				IEnumerable<ulong> times = type == 0 ? m_State.Alarms.Select(a => a.SetAt) : m_State.Activities.Select(a => ServiceState.UnixSeconds(a.StartedAt));
				return string.Join("\n", times.Select(s => s - s % 86400).Distinct().OrderBy(s => s));
			}
		}

		#endregion

		#region discovery

		/// <summary>Queues a discovery of a range (a ring or node name; "" = the whole network). The
		/// service runs it later (see ServiceState.AddDiscovery): erase forgets the range's nodes and
		/// units, a discovery finds the erased ones again.</summary>
		public void QueueDiscovery(bool erase, bool rediscover, bool traffic, string range, int sessionID)
		{
			lock (m_State.Sync)
			{
				var s = m_State.ValidSession(sessionID);
				if (s == null || !s.Discover)
					throw Error("Discovery needs a discover-enabled session", E_ACCESSDENIED);
				var d = new DiscoveryData
				{
					ID = m_State.Discoveries.Count == 0 ? 1 : m_State.Discoveries.Max(x => x.ID) + 1, State = 0, Erase = erase, Range = range ?? ""
				};
				m_State.AddDiscovery(d);
				m_State.AddActivity(erase ? 4u : 3u, erase ? "Erase" : "Discovery", (rediscover ? "rediscover " : "") + (traffic ? "traffic " : "") + d.Range, s.User, null, 0);
			}
		}

		public void SetDiscoveryState(uint id, int state, int sessionID)
		{
			lock (m_State.Sync)
			{
				var d = m_State.Discoveries.FirstOrDefault(x => x.ID == id);
				if (d == null)
					throw Error("Unknown discovery " + id, E_INVALIDARG);
				d.State = state;
				m_State.DiscoveryChanged();
			}
		}

		public ulong DiscoveryStateLastChanged { get { lock (m_State.Sync) return m_State.DiscoveryStateLastChanged; } }

		public string Discoveries
		{
			get
			{
				lock (m_State.Sync)
					return string.Join("\n", m_State.Discoveries.Select(d => string.Join("\t", d.ID, d.State, d.Units, d.Nodes, d.FailedNodes, d.Progress, d.Range)));
			}
		}

		#endregion

		#region ports

		public IEnumerable Ports
		{
			get { lock (m_State.Sync) return m_State.Ports.Select(p => new CH7Port(m_State, p)).ToList(); }
		}

		public void RefreshPorts()
		{
			lock (m_State.Sync)
			{
				m_State.LocalConnectionSignature++;
				m_State.Changed();
			}
		}

		public void SetLocalPort(byte no, bool enable, bool vsa, string address)
		{
			lock (m_State.Sync)
			{
				var p = m_State.Ports.FirstOrDefault(x => x.Number == no);
				if (p == null)
					m_State.Ports.Add(p = new PortData { Number = no, Name = "COM" + no });
				p.Enabled = enable;
				p.Vsa = vsa;
				p.Address = address ?? "";
				m_State.LocalConnectionSignature++;
				m_State.Changed();
			}
		}

		public void RemoveLocalPort(byte no)
		{
			lock (m_State.Sync)
			{
				if (m_State.Ports.RemoveAll(x => x.Number == no) == 0)
					throw Error("Unknown port " + no, E_INVALIDARG);
				m_State.LocalConnectionSignature++;
				m_State.Changed();
			}
		}

		public string TapiLines
		{
			get { lock (m_State.Sync) return string.Join("\n", m_State.TapiLines.Select(l => l.Key + "\t" + l.Value)); }
		}

		#endregion

		#region settings

		string Get(string key, string def) { lock (m_State.Sync) return m_State.Setting(key, def); }

		void Set(string key, object value)
		{
			lock (m_State.Sync)
			{
				m_State.Settings[key] = Convert.ToString(value);
				m_State.InfoSignature++;
				m_State.Changed();
			}
		}

		bool GetBool(string key) { return Get(key, "0") == "1"; }
		void SetBool(string key, bool value) { Set(key, value ? "1" : "0"); }

		public ushort LangID { get { return ushort.Parse(Get("LangID", "1033")); } }
		public ushort LangSetting { get { return ushort.Parse(Get("LangSetting", "0")); } set { Set("LangSetting", value); } }
		public bool VSAConnected { get { return GetBool("VSAConnected"); } set { SetBool("VSAConnected", value); } }
		public bool ResourceAutoClose { get { return GetBool("ResourceAutoClose"); } set { SetBool("ResourceAutoClose", value); } }
		public uint RemoteDataPort { get { return uint.Parse(Get("RemoteDataPort", "0")); } set { Set("RemoteDataPort", value); } }
		public uint SynchronizationPort { get { return uint.Parse(Get("SynchronizationPort", "0")); } set { Set("SynchronizationPort", value); } }
		public bool ThisIs247PCHasBeenSet { get { return Get("ThisIs247PC", "") != ""; } }
		public bool ThisIs247PC { get { return GetBool("ThisIs247PC"); } set { SetBool("ThisIs247PC", value); } }
		/// <summary>System fibre data format: 0 SDH, 2 SONET (VALREVEX.Service.Enums.FibreFormats).</summary>
		public int FibreDataFormat { get { return int.Parse(Get("FibreDataFormat", "2")); } set { Set("FibreDataFormat", value); } }
		public bool IsPreferredNetworkRequired { get { return GetBool("PreferredNetworkRequired"); } }

		public void GetPreferredNetworkRoute(out string adapterID, out uint ip, out uint mask)
		{
			adapterID = Get("RouteAdapter", "");
			ip = uint.Parse(Get("RouteIP", "0"));
			mask = uint.Parse(Get("RouteMask", "0"));
		}

		public void SetPreferredNetworkRoute(int reserved, string adapterID, uint ip, uint mask)
		{
			lock (m_State.Sync)
			{
				m_State.Settings["RouteAdapter"] = adapterID ?? "";
				m_State.Settings["RouteIP"] = ip.ToString();
				m_State.Settings["RouteMask"] = mask.ToString();
				m_State.Changed();
			}
		}

		public string ErrorMessageText
		{
			get
			{
				lock (m_State.Sync)
					return string.Join("\n", m_State.ErrorMessages.Select(m => ServiceState.UnixSeconds(m.Item1) + "\t" + m.Item2 + "\t" + m.Item3));
			}
		}

		public string CurrentEngineID { get { return Get("EngineID", ""); } }
		public uint EngineBoots { get { return uint.Parse(Get("EngineBoots", "1")); } }
		public string EngineID { get { return Get("EngineID", ""); } set { Set("EngineID", value); } }
		public bool V2Enabled { get { return GetBool("V2Enabled"); } set { SetBool("V2Enabled", value); } }
		public string V2Community { get { return Get("V2Community", ""); } set { Set("V2Community", value); } }
		public bool V3Enabled { get { return GetBool("V3Enabled"); } set { SetBool("V3Enabled", value); } }
		public string V3User { get { return Get("V3User", ""); } set { Set("V3User", value); } }
		public bool TrapsEnabled { get { return GetBool("TrapsEnabled"); } set { SetBool("TrapsEnabled", value); } }
		public string TrapDestinations { get { return Get("TrapDestinations", ""); } set { Set("TrapDestinations", value); } }

		/// <summary>Turning the CDAX node scan on scans the units at once (there are no devices to wait for).</summary>
		public bool CDAXNodeScanEnable { get { return GetBool("CDAXNodeScanEnable"); } set { SetBool("CDAXNodeScanEnable", value); } }
		public bool CDAXNodeScanInProgress { get { return false; } }
		public int CDAXNodeScanUnitsDone { get { lock (m_State.Sync) return GetBool("CDAXNodeScanEnable") ? m_State.Units.Count : 0; } }

		/// <summary>A summary of the service state for the debug window: elements with children are
		/// shown as tree nodes, elements with text as their properties.</summary>
		public string DebugXML
		{
			get
			{
				lock (m_State.Sync)
					return new XElement("VistaNetService",
						new XElement("Signature", m_State.Signature),
						new XElement("Inventory", new XElement("Entities", m_State.Entities.Count), new XElement("Units", m_State.Units.Count),
							new XElement("Nodes", m_State.Nodes.Count), new XElement("Rings", m_State.Rings.Count)),
						new XElement("Alarms", new XElement("Active", m_State.Alarms.Count(a => a.ClearedAt == 0)), new XElement("Total", m_State.Alarms.Count)),
						new XElement("Sessions", m_State.Sessions.Count), new XElement("Connections", m_State.Connections.Count),
						new XElement("Nodes", m_State.Nodes.Values.Select(n => new XElement(XmlConvert.EncodeLocalName(n.Entity.Name),
							new XElement("ID", n.NodeID), new XElement("RightNodeID", n.RightNodeID), new XElement("MaxHops", n.MaxHops))))).ToString();
			}
		}

		#endregion
	}
}
