// Service contract (VALREVEX.Service.Data.IServer): the members of COM.Server, which implements it,
// as the client, the VB library and the snap-in call them. Members that callers use but COM.Server
// does not hold (NetworkByType, RingByID, NodeByID, BackupAllowed) are extensions
// in VALREVEX.Service.Extensions.
using System;
using System.Collections.Generic;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Data
{
	public interface IServer : IDisposable
	{
		event CommEvent.SignatureChangedEventHandler SignatureChanged;
		event CommEvent.ModemStateChangedEventHandler ModemStateChanged;
		event CommEvent.ServiceFailedEventHandler ServiceFailed;
		event CommEvent.TextToConsoleEventHandler TextToConsole;
		event MonitorEvent.ReadEndpointHandler ReadEndpoint;
		event MonitorEvent.WriteEndpointHandler WriteEndpoint;

		ushort LangID { get; }
		ushort LangSetting { get; set; }
		bool VSAConnected { get; set; }
		bool MustSelectNetworkRoute { get; }
		NetworkRoute NetworkRoute { get; set; }
		bool ThisIs247PCHasBeenSet { get; }
		bool ThisIs247PC { get; set; }
		bool ResourceAutoClose { get; set; }
		uint RemoteDataPort { get; set; }
		uint SynchronizationPort { get; set; }
		IEnumerable<Tuple<DateTime, uint, string>> ErrorMessages { get; }
		DateTime EntityLastChanged { get; }
		DateTime EntityStateLastChanged { get; }

		/// <summary>The root of the inventory tree (physical ID 1); null until the first inventory is read.</summary>
		IPhysicalEntity Root { get; }
		IPhysicalEntity GetEntityByID(int PhysicalID);
		IDictionary<uint, string> UnitTypes { get; }
		/// <summary>The system's fibre data format (SONET or SDH); Invalid when the service cannot tell.</summary>
		FibreFormats FibreDataFormat();

		void SetDatapointValue(ulong UnitID, uint GroupIndex, uint DatapointIndex, uint ItemIndex, int SessionID, string newVal);
		void ConfigureDone(bool updatePhysLoc);
		void SetAlias(int PhysicalID, string alias);

		Tuple<int, int> CreateConfigSession(string Domain, string User, string Psw, uint Seconds);
		int CreateConfigSessionOld(string User, ulong Psw, uint Seconds);
		bool IsAdminSession(int SessionID);
		int SessionID { get; }
		string SessionUser { get; }
		void KillConfigSession();
		DateTime SessionExpireTime { get; }
		bool IsDiscoverEnabledSession(int SessionID);

		void LogActivity(ActionType action, string Description, string Details);
		IPassport Passport { get; }
		ISynchro Synchro { get; }

		uint Signature { get; }
		uint InventorySignature { get; }
		uint ActiveAlarmSignature { get; }
		uint ActivitySignature { get; }
		uint AlarmLogSignature { get; }
		uint AlarmHistorySignature { get; }
		uint InfoSignature { get; }
		uint LocalConnectionSignature { get; }
		uint VsaLicenseSignature { get; }
		uint ErrorMessageSignature { get; }

		IDictionary<uint, IPort> Ports { get; }
		void RefreshPorts();
		void SetLocalPort(byte PortNo, bool Enable, bool Vsa, string Address);
		void RemoveLocalPort(byte PortNo);
		IDictionary<uint, string> ModemLines { get; }
		IEnumerable<int> GetComPorts();

		void QueueDiscovery(bool Erase, bool Rediscover, bool Traffic, string Range, int SessionID);
		void SetDiscoveryState(uint id, DiscoveryState state, int SessionID);
		DateTime DiscoveryStateLastChanged { get; }
		IEnumerable<Discovery> Discoveries();
		bool SupportsDiscovery();

		IEnumerable<IAlarm> GetActiveAlarms(ulong StartNodeID, ulong EndNodeID);
		IEnumerable<IAlarm> HistoricalAlarms(ulong StartNodeID, ulong EndNodeID, DateTime Start, DateTime End, bool GroupRepeating);
		IEnumerable<IActivity> HistoricalActivities(ulong StartNodeID, ulong EndNodeID, DateTime StartDate, DateTime EndDate);
		uint AlarmCount { get; }
		IEnumerable<DateTime> HistoryDays(byte Type);

		string SnmpCurrentEngineID { get; }
		uint SnmpEngineBoots { get; }
		string SnmpEngineID { get; set; }
		bool SnmpV2Enabled { get; set; }
		string SnmpV2Community { get; set; }
		bool SnmpV3Enabled { get; set; }
		string SnmpV3User { get; set; }
		bool SnmpTrapsEnabled { get; set; }
		string SnmpTrapDestinations { get; set; }
		ISnmpConfigurationEncoding SnmpConfigurationEncoding { get; }

		ILogProvider LogFile { get; }
		bool CDAXNodeScanEnable { get; set; }
		bool CDAXNodeScanInProgress { get; }
		int CDAXNodeScanUnitsDone { get; }
		string DebugXML { get; }
	}

	/// <summary>SNMP configuration encoding of the server (never assigned by COM.Server).</summary>
	public interface ISnmpConfigurationEncoding
	{
	}

	public interface IMonitor : IDisposable
	{
		event MonitorEvent.MessageHandler MessageFired;
		event MonitorEvent.ReadEndpointHandler EndpointDataRead;
		event MonitorEvent.WriteEndpointHandler EndpointDataWrite;
		uint Signature { get; }
		void FireMessage(int N);
	}
}
