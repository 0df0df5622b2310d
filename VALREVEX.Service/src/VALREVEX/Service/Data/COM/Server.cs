/*
 * Wraps a single CHC16Comm service object, passing most properties and calls straight to it and
 * turning its tab- and line-separated text results into typed objects. A background poll loop,
 * SignatureThread, watches the service's change timestamps and counters. It rebuilds the physical
 * entity dictionary when the inventory changes, applies operational and alarm states to those
 * entities, pushes new alerts to Synchro listeners and raises SignatureChanged. The poll loop and
 * GetEntityByID share m_Physical and both lock on the Server instance. The service-stopped handler
 * sets m_Shutdown, which ends the loop.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Threading;
using Lextm.SharpSnmpLib;
using VALREVEX.Extensions;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;
using VistaNetService;
using CommEvent = VALREVEX.Service.CommEvent;

namespace VALREVEX.Service.Data.COM
{
	public sealed partial class Server : IServer, IDisposable
	{
		private const uint m_WatchDogTimeout = 120;

		#region Events



		public event CommEvent.SignatureChangedEventHandler SignatureChanged;

		public event CommEvent.ModemStateChangedEventHandler ModemStateChanged;

		public event CommEvent.ServiceFailedEventHandler ServiceFailed;

		public event CommEvent.TextToConsoleEventHandler TextToConsole;

		#endregion

		#region IServer Members
		/// <summary>
		/// Every property and call in this class ends up on this one service instance.
		/// </summary>
		private VistaNetService.CHC16Comm m_hc16com = new VistaNetService.CHC16Comm();
		private Thread m_SignatureThread;
		private System.Timers.Timer m_WatchDogTimer;
		/// <summary>
		/// Set after each pass of the poll loop and read by the watchdog handler to measure how
		/// long ago the last pass ended.
		/// </summary>
		private DateTime m_SignatureLastUpdate = DateTime.Now;
		private Synchro m_Synchro;
		private Passport m_Passport;
		/// <summary>
		/// Checked by the poll loop before each pass. It is set by the service-stopped handler, or
		/// by the loop itself when the service wait fails.
		/// </summary>
		private Boolean m_Shutdown;
		/// <summary>
		/// Service timestamps are in microseconds and are divided by 1,000,000 before FromUnixTime.
		/// A value of zero here forces a reload whenever the service reports a nonzero timestamp.
		/// </summary>
		private UInt64 m_EntityLastChanged;
		private UInt64 m_EntityStateLastChanged;
		/// <summary>
		/// Keyed by physical ID. The poll loop replaces the whole dictionary under lock (this)
		/// instead of changing it in place, so readers see either the old inventory or the new one.
		/// </summary>
		private Dictionary<int, IPhysicalEntity> m_Physical;
		private VistaNetService.CHMonitor m_hMonitor;

		#region Modem State Changed

		/// <summary>
		/// Passes the service's modem notification on with its arguments unchanged; nothing happens
		/// if no one subscribes.
		/// </summary>
		private void m_hc16com_ModemStateChanged(int ConnectionID, int ConnectionState, int error)
		{
			if (ModemStateChanged != null) ModemStateChanged(ConnectionID, ConnectionState, error);
		}

		#endregion

		#region Service has Stoped

		/// <summary>
		/// Setting m_Shutdown first lets the poll loop stop at its next check before the Windows
		/// Forms message loop is asked to end.
		/// </summary>
		private void m_hc16com_ServiceStoped()
		{
			m_Shutdown = true;
			System.Windows.Forms.Application.Exit();
		}

		#endregion

		#region Text for Console

		private void m_hc16com_TextToConsole(string ch)
		{
			if (TextToConsole != null) TextToConsole(ch);
		}

		#endregion

		#region LangID
		public ushort LangID
		{
			get { return m_hc16com.LangID; }
		}
		#endregion

		#region LangSetting
		public ushort LangSetting
		{ 
			get { return m_hc16com.LangSetting; }
			set { m_hc16com.LangSetting = value; }
		}
		#endregion

		#region VSAConnected
		public Boolean VSAConnected
		{
			get { return m_hc16com.VSAConnected; }
			set { m_hc16com.VSAConnected = value; }
		}
		#endregion

		#region Route to Site IP
		public Boolean MustSelectNetworkRoute
		{
			get { return m_hc16com.IsPreferredNetworkRequired; }
		}
		public NetworkRoute NetworkRoute
		{
			get
			{
				string AdapterID;
				UInt32 IP, SubnetMask;
				m_hc16com.GetPreferredNetworkRoute(out AdapterID, out IP, out SubnetMask);
				return new NetworkRoute
				{
					AdapterID = AdapterID,
					// The service keeps host byte order (as the setter sends it); IPAddress takes network order.
					IP = new IPAddress((uint)IPAddress.HostToNetworkOrder((int)IP)),
					SubnetMask = new IPAddress((uint)IPAddress.HostToNetworkOrder((int)SubnetMask))
				};
			}
			set
			{
				m_hc16com.SetPreferredNetworkRoute(0, value.AdapterID, (UInt32)IPAddress.NetworkToHostOrder(BitConverter.ToInt32(value.IP.GetAddressBytes(), 0)), (UInt32)IPAddress.NetworkToHostOrder(BitConverter.ToInt32(value.SubnetMask.GetAddressBytes(), 0)));
			}
		}
		#endregion

		#region 24/7 settings
		public Boolean ThisIs247PCHasBeenSet
		{
			get { return m_hc16com.ThisIs247PCHasBeenSet; }
		}
		public Boolean ThisIs247PC
		{
			get { return m_hc16com.ThisIs247PC; }
			set { m_hc16com.ThisIs247PC = value; }
		}
		#endregion

		#region Resource Autoclose
		public Boolean ResourceAutoClose
		{
			get { return m_hc16com.ResourceAutoClose; }
			set { m_hc16com.ResourceAutoClose = value; }
		}
		#endregion

		#region RemoteDataPort

		public UInt32 RemoteDataPort
		{
			get { return m_hc16com.RemoteDataPort; }
			set { m_hc16com.RemoteDataPort = value; }
		}

		#endregion
		
		#region SynchronizationPort

		public UInt32 SynchronizationPort
		{
			get { return m_hc16com.SynchronizationPort; }
			set { m_hc16com.SynchronizationPort = value; }
		}

		#endregion

		#region ErrorMessages
		public IEnumerable<Tuple<DateTime, UInt32, String>> ErrorMessages
		{
			get { return ConvertErrorMessages(m_hc16com.ErrorMessageText); }
		}
		#endregion

		#region EntityLastChanged
		/// <summary>
		/// Returns the timestamp cached by the poll loop at its last inventory reload, not a fresh
		/// service query; before any load it is zero, the Unix epoch.
		/// </summary>
		public DateTime EntityLastChanged
		{
			get { return VALREVEX.Static.FromUnixTime(m_EntityLastChanged / 1000000.0); }
		}
		#endregion

		#region EntityStateLastChanged
		public DateTime EntityStateLastChanged
		{
			get { return VALREVEX.Static.FromUnixTime(m_EntityStateLastChanged / 1000000.0); }
		}
		#endregion

		#region ConvertEntities

		private static Char[] m_Space = new Char[] { ' ' };
		/// <summary>
		/// Node and unit URI lists are split on any of these whitespace characters. Adjacent
		/// separators leave empty strings in the list because Split is called without options.
		/// </summary>
		private static Char[] m_UrisSeperator = new Char[] { ' ', '\t', '\n', '\r', '\b', '\v' };

		/// <summary>
		/// Parses a space-separated list of parent IDs, e.g. "3 7 " gives [3, 7] after TrimEnd. A
		/// blank or null string gives an empty array. Repeated inner spaces produce an empty item,
		/// which makes Int32.Parse throw.
		/// </summary>
		private static Int32[] ConvertParents(String parents)
		{
			if (String.IsNullOrWhiteSpace(parents))
			{
				return new Int32[0];
			}
			return parents.TrimEnd().Split(m_Space).Select((id) => { return Int32.Parse(id); }).ToArray();
		}

		/// <summary>
		/// Expects one inventory row of exactly 13 columns in this order: ID, description, vendor
		/// type OID, name, hardware, firmware, software, model, alias, relative position, serial,
		/// parents and URI. The concrete type is picked by the first vendor-type pattern that
		/// matches with the required index count: one index for network, ring, node and port, and
		/// five for units. Rows that match none become a Generic entity. FRU and alias-setting
		/// flags are fixed at false here.
		/// </summary>
		private IPhysicalEntity ConvertPhysicalEntity(String[] items)
		{
			if (items.Length != 13)
				throw new Exception("Invalid number of columns");
			int physicalID = int.Parse(items[0]);
			String description = items[1];
			ObjectIdentifier vendorType = new ObjectIdentifier(items[2]);
			String name = items[3];
			String hardware = items[4];
			String firmware = items[5];
			String software = items[6];
			String model = items[7];
			String alias = items[8];
			int parentRelPos = Int32.Parse(items[9]);
			String serial = items[10];
			Int32[] parents = ConvertParents(items[11]);
			String uri = items[12];
			bool isFRU = false;
			bool canSetAlias = false;
			bool nodeScanEnabled = true;
			UInt32[] indexes = null;
			if (vendorType.Match(ObjectIdentifiers.vnEntPhysicalTypeNetwork, out indexes) && indexes.Length == 1)
			{
				return new Network(this, indexes, physicalID, parents, parentRelPos, isFRU, description, vendorType, name, serial, hardware, firmware, software, model, alias);
			}
			else if (vendorType.Match(ObjectIdentifiers.vnEntPhysicalTypeRingGroup, out indexes) && indexes.Length == 1)
			{
				return new Ring(this, indexes, physicalID, parents, parentRelPos, isFRU, description, vendorType, name, serial, hardware, firmware, software, model, alias);
			}
			else if (vendorType.Match(ObjectIdentifiers.vnEntPhysicalTypeNode, out indexes) && indexes.Length == 1)
			{
				// Only nodes and units split the URI column into several entries; Generic keeps
				// the raw column as a single entry, even when it is empty.
				List<String> Uris = (!String.IsNullOrWhiteSpace(uri) ? uri.Split(m_UrisSeperator).ToList() : new List<String>());
				return new Node(this, indexes, physicalID, parents, parentRelPos, isFRU, description, vendorType, name, serial, hardware, firmware, software, model, alias, Uris);
			}
			else if (vendorType.Match(ObjectIdentifiers.vnEntPhysicalTypePort, out indexes) && indexes.Length == 1)
			{
				return new UnitPort(this, indexes, physicalID, parents, parentRelPos, isFRU, description, vendorType, name, serial, hardware, firmware, software, model, alias);
			}
			else if (vendorType.Match(ObjectIdentifiers.lenMuxUnits, out indexes) && indexes.Length == 5)
			{
				List<String> Uris = (!String.IsNullOrWhiteSpace(uri) ? uri.Split(m_UrisSeperator).ToList() : new List<String>());
				return new Unit(this, indexes, physicalID, parents, parentRelPos, isFRU, description, vendorType, name, serial, hardware, firmware, software, model, alias, Uris, nodeScanEnabled);
			}
			else
			{
				return new Generic
				{
					PhysicalID = physicalID,
					OperationalState = null,
					AlarmStatus = null,
					ParentRelPosition = parentRelPos,
					IsFRU = isFRU,
					Description = description,
					VendorType = vendorType,
					Name = name,
					SerialNumber = serial,
					HardwareVersion = hardware,
					FirmwareVersion = firmware,
					SoftwareVersion = software,
					ModelName = model,
					Alias = alias,
					CanSetAlias = canSetAlias,
					ParentIDs = parents,
					Uris = new List<String>{ uri }
				};
			}
		}

		/// <summary>
		/// A null inventory, or rows that cannot be split, give null so that the poll loop keeps
		/// the dictionary it already has. Select is lazy, so each row is parsed only when
		/// LinkParentChild enumerates it, and a bad row throws from there.
		/// </summary>
		private Dictionary<int, IPhysicalEntity> ConvertPhysicalEntities(string inventory)
		{
			if (inventory == null) return null;		// n.b. special case; use original value until new value available
			var rows = inventory.SplitVector2();
			if (rows == null) return null;			// n.b. special case; use original value until new value available
			var es = rows.Select(row => ConvertPhysicalEntity(row));
			return es.LinkParentChild();
		}
		#endregion

		#region Root
		/// <summary>
		/// The entity with physical ID 1 is treated as the root; this is null until an inventory
		/// that contains ID 1 has been loaded.
		/// </summary>
		public IPhysicalEntity Root
		{
			get { return this.GetEntityByID(1); }
		}
		#endregion

		#region GetEntityByID
		public IPhysicalEntity GetEntityByID(Int32 PhysicalID)
		{
			// Locked so the lookup does not race with the poll thread swapping m_Physical. The
			// dictionary is empty until the first inventory load succeeds.
			lock (this)
			{
				if (m_Physical.ContainsKey(PhysicalID)) return m_Physical[PhysicalID];
			}
			return null;
		}
		#endregion

		#region GetUnitByPhysicalName
		internal CH7Unit GetUnitByPhysicalName(String Name)
		{
			return m_hc16com.GetUnitByPhysicalName(Name);
		}
		#endregion

		#region GetNodeByPhysicalName
		internal CH7Node GetNodeByPhysicalName(String Name)
		{
			return m_hc16com.GetNodeByName(Name);
		}
		#endregion

		#region GetRingByPhysicalName
        internal CH7Ring GetRingByPhysicalName(String Name)
        {
            return m_hc16com.GetRingByName(Name);
        }
        #endregion

		#region Unit Types
		public IDictionary<UInt32, String> UnitTypes { get; private set; }
		#endregion

		#region SetDatapointValue

		/// <summary>
		/// The unit ID is narrowed to Int32 and looked up as a physical ID. The service is then
		/// addressed by the entity's name, and an unknown ID is ignored without any error.
		/// </summary>
		public void SetDatapointValue(UInt64 UnitID, UInt32 GroupIndex, UInt32 DatapointIndex, UInt32 ItemIndex, Int32 SessionID, String newVal)
		{
			IPhysicalEntity e = this.GetEntityByID((Int32)UnitID);
			if (e == null) return;
			m_hc16com.SetDatapointValue(e.Name, GroupIndex, DatapointIndex, ItemIndex, SessionID, newVal);
		}

		#endregion
		#region ConfigureDone

		public void ConfigureDone(Boolean updatePhysLoc)
		{
            m_hc16com.ConfigureDone(updatePhysLoc);
		}

		#endregion

		#region SetAlias
		public void SetAlias(Int32 PhysicalID, String alias)
		{
			m_hc16com.SetAlias(PhysicalID, alias);
		}
		#endregion

		#region Create config session
		/// <summary>
		/// Returns the pair (SessionID, PasswordSessionID), both as set by the service through its
		/// out parameters.
		/// </summary>
		public Tuple<Int32, Int32> CreateConfigSession(String Domain, String User, String Psw, UInt32 Seconds)
		{
			Int32 SessionID = 0;
			Int32 PasswordSessionID = 0;
			m_hc16com.CreateConfigSession(Domain, User, Psw, Seconds, out SessionID, out PasswordSessionID);
			return Tuple.Create(SessionID, PasswordSessionID);
		}

		public Int32 CreateConfigSessionOld(String User, UInt64 Psw, UInt32 Seconds)
		{
			Int32 SessionID = 0;
			m_hc16com.CreateConfigSessionOld(User, Psw, Seconds, out SessionID);
			return SessionID;
		}
		#endregion

		#region Check if admin
		/// <summary>
		/// Admin status comes from the service object's indexer, keyed by session ID.
		/// </summary>
		public Boolean IsAdminSession(Int32 SessionID)
		{
			return m_hc16com[SessionID];
		}
		#endregion

		#region SessionID
		public Int32 SessionID
		{
			get { return m_hc16com.GetSessionID(); }
		}
		#endregion

		#region SessionUser
		public String SessionUser
		{
			get { return m_hc16com.GetSessionUser(); }
		}
		#endregion

		#region Kill config session
		public void KillConfigSession()
		{
			m_hc16com.KillConfigSession();
		}
		#endregion
		
		#region SessionExpireTime
		public DateTime SessionExpireTime
		{
			get { return m_hc16com.SessionExpireTime(); }
		}
		#endregion

		#region IsDiscoverEnabledSession

		public Boolean IsDiscoverEnabledSession(Int32 SessionID)
		{
			return m_hc16com.get_IsDiscoverEnabledSession(SessionID);
		}

		#endregion

		#region Log activity
		public void LogActivity(ActionType action, String Description, String Details)
		{
			m_hc16com.LogActivity((UInt32)action, Description, Details);
		}
		#endregion

		#region Passport
		public IPassport Passport
		{
			get { return m_Passport; }
		}
		#endregion

		#region Synchro
		/// <summary>
		/// All the signature getters below follow one pattern: any exception from the service is
		/// swallowed and reported as 0, so callers cannot tell a failure from a zero signature.
		/// </summary>
		public UInt32 Signature
		{
			get
			{
				try
				{
					return m_hc16com.Signature;
				}
				catch {}
				return 0;
			}
		}
		public UInt32 InventorySignature
		{
			get 
			{
				try
				{
					return m_hc16com.InventorySignature;
				}
				catch { }
				return 0;
			}
		}
		public UInt32 ActiveAlarmSignature
		{
			get
			{
				try
				{
					return m_hc16com.ActiveAlarmSignature;
				}
				catch { }
				return 0;
			}
		}
		public UInt32 ActivitySignature
		{
			get
			{
				try
				{
					return m_hc16com.ActivitySignature;
				}
				catch { }
				return 0;
			}
		}
		public UInt32 AlarmLogSignature
		{
			get
			{
				try
				{
					return m_hc16com.AlarmLogSignature;
				}
				catch { }
				return 0;
			}
		}
		public UInt32 AlarmHistorySignature
		{
			get
			{
				try
				{
					return m_hc16com.AlarmHistorySignature;
				}
				catch { }
				return 0;
			}
		}
		public UInt32 InfoSignature
		{
			get
			{
				try
				{
					return m_hc16com.InfoSignature;
				}
				catch { }
				return 0;
			}
		}
		public UInt32 LocalConnectionSignature
		{
			get
			{
				try
				{
					return m_hc16com.LocalConnectionSignature;
				}
				catch { }
				return 0;
			}
		}
		public UInt32 VsaLicenseSignature
		{
			get
			{
				try
				{
					return m_hc16com.VsaLicenseSignature;
				}
				catch { }
				return 0;
			}
		}
		public UInt32 ErrorMessageSignature
		{
			get
			{
				try
				{
					return m_hc16com.ErrorMessageSignature;
				}
				catch { }
				return 0;
			}
		}

		public ISynchro Synchro
		{
			get { return m_Synchro; }
		}

		/// <summary>
		/// Runs until m_Shutdown is set. Each pass checks inventory, then entity states, then
		/// alerts, then the overall signature, before it blocks in SignatureWait. An exception
		/// inside a pass is swallowed and the loop goes on. A failure in SignatureWait ends the
		/// thread, and ServiceFailed is raised once unless a shutdown is already under way.
		/// </summary>
		private void SignatureThread()
		{
			try
			{
				// Despite its name, this holds the last alert count seen; it starts at 0, so the
				// first pass asks for alerts from the start.
				var LastActiveAlarmSignature = 0u;
				// oldSignature starts at 0 while Signature holds the live value, so the first pass
				// raises SignatureChanged unless the service signature is itself 0.
				var oldSignature = 0u;
				var Signature = m_hc16com.Signature;
				while (!m_Shutdown)
				{
					try
					{
						UInt64 entityLastChanged = m_hc16com.InventoryLastChanged;
						if (this.m_EntityLastChanged != entityLastChanged)
						{
							// The text is fetched and converted outside the lock, so the lock is
							// held only for the reference swap.
							var s = this.m_hc16com.Inventory;
							var physical = this.ConvertPhysicalEntities(s);
							lock (this)
							{
								if (physical != null)
								{
									this.m_Physical = physical;
								}
							}
							// The timestamp advances even when conversion gave null, so that
							// inventory is not fetched again until the service timestamp changes.
							this.m_EntityLastChanged = entityLastChanged;
							// Resetting to zero makes the state block below reapply states to the
							// newly built entities on this same pass.
							this.m_EntityStateLastChanged = 0;
						}

						UInt64 entityStateLastChanged = m_hc16com.InventoryStateLastChanged;
						if (this.m_EntityStateLastChanged != entityStateLastChanged)
						{
							var state = m_hc16com.InventoryState;
							if (!String.IsNullOrWhiteSpace(state))
							{
								// Each state row is ID, operational status and alarm status as
								// integers cast to enums. The query is lazy and is parsed inside
								// the lock. A parse error leaves m_EntityStateLastChanged
								// unchanged, so the states are tried again on the next pass.
								var entityStates = state.SplitVector2().Select(row => new {PhysicalID = int.Parse(row[0]), OperationalStatus = (EntityOperState)int.Parse(row[1]), AlarmStatus = (EntityAlarmStatus)int.Parse(row[2])});
								lock (this)
								{
									foreach (var entityState in entityStates)
									{
										// State rows for IDs that are not in the current inventory
										// are ignored.
										if (this.m_Physical.ContainsKey(entityState.PhysicalID))
										{
											var entity = this.m_Physical[entityState.PhysicalID];
											entity.OperationalState = entityState.OperationalStatus;
											entity.AlarmStatus = entityState.AlarmStatus;
										}
									}
								}
							}
							this.m_EntityStateLastChanged = entityStateLastChanged;
						}

						// The count advances even when there are no listeners, so alerts raised
						// while no one listens are never sent later. For example, if the count
						// goes from 5 to 8, GetAlerts(5) is called and each line of its result is
						// sent.
						var alertCount = m_hc16com.AlertCount;
						if (LastActiveAlarmSignature != alertCount)
						{
							if (this.m_Synchro.HasAlertListners)
							{
								var alerts = m_hc16com.GetAlerts(LastActiveAlarmSignature).Split('\n');
								foreach (var alert in alerts)
								{
									this.m_Synchro.SendAlert(alert);
								}
							}
							LastActiveAlarmSignature = alertCount;
						}
						// oldSignature and Signature are updated only at the bottom of the loop,
						// so this compares the value from before the last wait with the one it
						// returned.
						if (oldSignature != Signature)
						{
							if (this.SignatureChanged != null) this.SignatureChanged();
						}
					}
					catch
					{
					}
					// The 100 ms pause limits how often passes run, even if SignatureWait returns
					// at once.
					Thread.Sleep(100);
					m_SignatureLastUpdate = DateTime.Now;
					oldSignature = Signature;
                    // This sits outside the inner try, so an exception here reaches the outer
                    // catch and ends the thread.
                    Signature = m_hc16com.SignatureWait(Signature);
				}
			}
			catch (Exception Exception)
			{
				if (!m_Shutdown)
				{
					m_Shutdown = true;
					if (this.ServiceFailed != null)
					{
						this.ServiceFailed(Exception.Message);
					}
				}
			}
		}

		void m_WatchDogTimer_Elapsed(object sender, System.Timers.ElapsedEventArgs e)
		{
			DateTime dt = DateTime.Now;
			// Seconds since the poll loop last finished a pass, taken from m_SignatureLastUpdate.
			var LastUpdated = (dt - m_SignatureLastUpdate).TotalSeconds;
		}

		#endregion

		#region ConvertAlarms

		/// <summary>
		/// A null string gives null, not an empty sequence. Each vector item is parsed by
		/// Alarm.CreateFromTsvString lazily, when the caller enumerates.
		/// </summary>
		private IEnumerable<IAlarm> ConvertAlarms(string str)
		{
			if (str != null)
			{
				return str.SplitVector().Select(s => Alarm.CreateFromTsvString(s));
			}
			return null;
		}

		/// <summary>
		/// Unlike the microsecond timestamps elsewhere, these values go to FromUnixTime with no
		/// division.
		/// </summary>
		private IEnumerable<DateTime> ConvertDateTimes(String str)
		{
			if (str != null)
			{
				return str.SplitVector().Select(s => VALREVEX.Static.FromUnixTime((double)Convert.ToUInt64(s)));
			}
			return null;
		}

		/// <summary>
		/// A null string gives an empty list, not null. Each row is time, numeric code and text,
		/// and a row with fewer than three fields throws while the result is enumerated.
		/// </summary>
		private IEnumerable<Tuple<DateTime, UInt32, String>> ConvertErrorMessages(string str)
		{
			if (str == null)
			{
				return new List<Tuple<DateTime, uint, string>>();
			}
			return str.SplitVector2().Select(s => new Tuple<DateTime, UInt32, String>(VALREVEX.Static.FromUnixTime((double)Convert.ToUInt64(s[0])), Convert.ToUInt32(s[1]), s[2]));
		}
		#endregion

		#region Ports
		/// <summary>
		/// A new dictionary of new Port objects is built on every read, keyed by port number; a
		/// duplicate number would make ToDictionary throw.
		/// </summary>
		public IDictionary<uint, IPort> Ports
		{
			get
			{
				var h7Ports = m_hc16com.Ports.Cast<CH7Port>();
				return h7Ports.ToDictionary(h7 => h7.Number, h7 => Port.Create(this, h7));
			}
		}
		public void RefreshPorts()
		{
			m_hc16com.RefreshPorts();
		}
		public void SetLocalPort(Byte PortNo, Boolean Enable, Boolean Vsa, String Address)
		{
			m_hc16com.SetLocalPort(PortNo, Enable, Vsa, Address);
		}
		public void RemoveLocalPort(Byte PortNo)
		{
			m_hc16com.RemoveLocalPort(PortNo);
		}
		#endregion

		#region TapiLines)
		public IDictionary<UInt32, String> ModemLines
		{
			get
			{
				// Each row is a line ID and name; duplicate IDs throw from ToDictionary.
				return m_hc16com.TapiLines.SplitVector2().ToDictionary(s => Convert.ToUInt32(s[0]), s => s[1]);
			}
		}
		#endregion

		#region Available COM-ports

		#region CheckSerialPorts
		/// <summary>
		/// Takes the digits after "COM" in each serial port name, e.g. "COM12" gives 12, and skips
		/// names where they do not parse. If an exception occurs, the ports collected so far are
		/// returned, possibly unsorted; otherwise the list is sorted ascending.
		/// </summary>
		public IEnumerable<int> GetComPorts()
		{
			var ports = new List<int>();
			try
			{
				string[] portNames = System.IO.Ports.SerialPort.GetPortNames();
				foreach (string portName in portNames)
				{
					int i = portName.ToUpper().IndexOf("COM");
					if (i != -1)
					{
						string numberS = portName.Substring(i + 3);
						int number;
						if (int.TryParse(numberS, out number))
						{
							ports.Add(number);
						}
					}
				}
				ports.Sort();
			}
			catch
			{
			}
			return ports;
		}
		#endregion

		#endregion
		#region Queue discovery

		#region QueueDiscovery

		public void QueueDiscovery(Boolean Erase, Boolean Rediscover, Boolean Traffic, String Range, Int32 SessionID)
		{
			m_hc16com.QueueDiscovery(Erase, Rediscover, Traffic, Range, SessionID);
		}

		#endregion

		#region SetDiscoveryState

		public void SetDiscoveryState(UInt32 id, DiscoveryState state, Int32 SessionID)
		{
			// The enum is passed to the service as its underlying Int32 value.
			m_hc16com.SetDiscoveryState(id, (Int32)state, SessionID);
		}

		#endregion

		#region DiscoveryStateLastChanged

		public DateTime DiscoveryStateLastChanged
        {
			// Read from the service on every call and converted from microseconds, unlike
			// EntityLastChanged, which is cached.
			get { return VALREVEX.Static.FromUnixTime(m_hc16com.DiscoveryStateLastChanged / 1000000.0); }
        }

		#endregion

		#region Discoveries

		/// <summary>
		/// A null string gives null and a blank one an empty list. Each line needs exactly seven
		/// tab-separated fields (ID, state, units, nodes, failed nodes, progress and range),
		/// otherwise InvalidCastException is thrown. A trailing newline gives a one-field line and
		/// throws too.
		/// </summary>
		public IEnumerable<Discovery> Discoveries()
		{
			String s = m_hc16com.Discoveries;
			if (s == null) return null;
			List<Discovery> result = new List<Discovery>();
			if (!String.IsNullOrWhiteSpace(s))
			{
				foreach (String st in s.Split('\n'))
				{
					String[] stx = st.Split('\t');
					if (stx.Length != 7) throw new InvalidCastException();
					Discovery d = new Discovery();
					d.ID = UInt32.Parse(stx[0]);
					d.State = (DiscoveryState)Int32.Parse(stx[1]);
					d.Units = UInt32.Parse(stx[2]);
					d.Nodes = UInt32.Parse(stx[3]);
					d.FailedNodes = UInt32.Parse(stx[4]);
					d.Progress = UInt32.Parse(stx[5]);
					d.Range = stx[6];
					result.Add(d);
				}
			}
			return result;
		}

		#endregion

		#region SupportsDiscovery
		public Boolean SupportsDiscovery()
        {
			return true;
        }
		#endregion

		#endregion

		#region Alarms

		#region ActiveAlarms

		public IEnumerable<IAlarm> GetActiveAlarms(UInt64 StartNodeID, UInt64 EndNodeID)
		{
			return this.ConvertAlarms(m_hc16com.GetActiveAlarms(StartNodeID, EndNodeID));
		}

		#endregion

		#region Historical alarms

		public IEnumerable<IAlarm> HistoricalAlarms(UInt64 StartNodeID, UInt64 EndNodeID, DateTime Start, DateTime End, Boolean GroupRepeating)
		{
			return this.ConvertAlarms(m_hc16com.get_HistoricalAlarms(StartNodeID, EndNodeID, Start, End, GroupRepeating));
		}
		#endregion

		#region Historical activities
		public IEnumerable<IActivity> HistoricalActivities(UInt64 StartNodeID, UInt64 EndNodeID, DateTime StartDate, DateTime EndDate)
		{
			// Materialized into a list, so every activity is converted before the method returns.
			return new List<IActivity>(m_hc16com.get_HistoricalActivities(StartNodeID, EndNodeID, StartDate, EndDate).Cast<CH7Activity>().Select(v => Activity.Create(v)));
		}
		#endregion

		#region Alarmcount
		public UInt32 AlarmCount
		{
			get { return m_hc16com.AlarmCount; }
		}

		#endregion

		#endregion

		#region Providers

		/// <summary>
		/// Both a null result from the service and any exception give null.
		/// </summary>
		public IEnumerable<DateTime> HistoryDays(Byte Type)
		{
			try
			{
				return this.ConvertDateTimes(m_hc16com.get_HistoryDays(Type));
			}
			catch {}
			return null;
		}
		#endregion

		#region SNMP

		#region Version 3 configuration

		public String SnmpCurrentEngineID { get { return m_hc16com.CurrentEngineID; } }

		public UInt32 SnmpEngineBoots { get { return m_hc16com.EngineBoots; } }

		public String SnmpEngineID { set { m_hc16com.EngineID = value; } get { return m_hc16com.EngineID; } }

		public Boolean SnmpV2Enabled { set { m_hc16com.V2Enabled = value; } get { return m_hc16com.V2Enabled; } }

		public String SnmpV2Community { set { m_hc16com.V2Community = value; } get { return m_hc16com.V2Community; } }

		public Boolean SnmpV3Enabled { set { m_hc16com.V3Enabled = value; } get { return m_hc16com.V3Enabled; } }

		public String SnmpV3User { set { m_hc16com.V3User = value; } get { return m_hc16com.V3User; } }

		public Boolean SnmpTrapsEnabled { set { m_hc16com.TrapsEnabled = value; } get { return m_hc16com.TrapsEnabled; } }

		public String SnmpTrapDestinations { set { m_hc16com.TrapDestinations = value; } get { return m_hc16com.TrapDestinations; } }

		public ISnmpConfigurationEncoding SnmpConfigurationEncoding { get; private set; }

		#endregion

		#endregion

		public VALREVEX.ILogProvider LogFile
        {
			get;
			private set;
        }

		public Boolean CDAXNodeScanEnable
		{
			set { m_hc16com.CDAXNodeScanEnable = value; }
			get { return m_hc16com.CDAXNodeScanEnable; }
		}

		public Boolean CDAXNodeScanInProgress
        {
			get { return m_hc16com.CDAXNodeScanInProgress; }
        }

		public Int32 CDAXNodeScanUnitsDone
		{
			get { return m_hc16com.CDAXNodeScanUnitsDone; }
		}

		public event MonitorEvent.ReadEndpointHandler ReadEndpoint;
		public event MonitorEvent.WriteEndpointHandler WriteEndpoint;

		public String DebugXML
		{
			get
			{
				String rv = "Not Implemented";
				rv = m_hc16com.DebugXML;
				return rv;
			}
		}

		#endregion
	}
}
