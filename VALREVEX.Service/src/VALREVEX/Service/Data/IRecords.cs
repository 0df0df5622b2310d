// Service contracts for records, users, passport, synchro and ports (VALREVEX.Service.Data),
// written from their COM implementations and callers.
using System;
using System.Collections.Generic;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Data
{
	public interface IAlarm
	{
		ulong AlarmLogID { get; }
		ulong ID { get; }
		DateTime SetAt { get; }
		DateTime ClearedAt { get; }
		bool IsSet { get; }
		string Address { get; }
		string UnitType { get; }
		string Description { get; }
		string Value { get; }
		uint Priority { get; }
		uint RepeatCount { get; }
		string UnitPhysicalName { get; }
	}

	public interface IActivity
	{
		ulong ActivityLogID { get; }
		ActionType Action { get; }
		DateTime StartedAt { get; }
		DateTime EndedAt { get; }
		string Address { get; }
		string Unit { get; }
		string UserID { get; }
		bool Local { get; }
		bool Successful { get; }
		string Description { get; }
		string Details { get; }
		uint IP { get; }
		ulong NodeID { get; }
	}

	public interface IUser
	{
		uint ID { get; }
		string Name { get; }
		string FullName { get; }
		string Email { get; }
		uint GroupID { get; }
		ulong Psw { get; }
		bool IsLinkedAccount();
		void SetUserInfo(string Name, string FullName, string Email, uint GroupID, ulong Psw, int SessionID);
	}

	public interface IUserGroup
	{
		uint ID { get; }
		string Name { get; }
		bool CanDiscover { get; }
		bool IsAdmin { get; }
		IEnumerable<WritePermission> WritePermissions { get; }
		void AddWritePermission(WritePermission value, int SessionID);
		void DeleteWritePermission(WritePermission value, int SessionID);
		void SavePermissions(HashSet<WritePermission> addPermissions, HashSet<WritePermission> deletePermissions, int SessionID);
		void SetCanDiscover(bool value, int SessionID);
	}

	/// <summary>
	/// The service's user database and licence passport. Customer() and NumberOfTrafficLicenses()
	/// are extensions (PassportExtensions) over CustomerName and TrafficLicenses.
	/// </summary>
	public interface IPassport
	{
		IEnumerable<IUser> Users { get; }
		void AddUser(string Name, string FullName, string Email, uint GroupID, ulong Psw, int SessionID);
		void DeleteUser(uint UserID, int SessionID);
		IEnumerable<IUserGroup> UserGroups { get; }
		uint AddUserGroup(string GroupName, int SessionID);
		void DeleteUserGroup(uint GroupID, int SessionID);
		bool IsAdmin(uint GroupID);
		bool HasLocalPassport { get; }
		void LocalSync(string Filename);
		void ImportUserProfileDatabase(string path);
		bool HasValidLicensePIN { get; }
		/// <summary>Sets the licence PIN; the service refuses a bad PIN with a COMException.</summary>
		string LicensePIN { set; }
		DateTime LicensePINExpiryDate { get; }
		DateTime LicenseExpiryDate { get; }
		string CustomerName { get; }
		int TrafficLicenses { get; }
		int NumberOfSnmpLicenses { get; }
		int NumberOfBackupLicenses { get; }
		int NumberOfLocalLicenses { get; }
		int NumberOfNetworkLicenses { get; }
		int NumberOfVsaLicenses { get; }
		ushort PassportVersion { get; }
		string DatabasePath { get; }
	}

	public interface ISynchro
	{
		event SynchroEvent.ChatMessageEventHandler ChatMessage;
		event SynchroEvent.AlertEventHandler Alert;
		IEnumerable<string> RemotePeers { get; set; }
		string Torrents { get; }
		string Files(string hash);
		string Scopes(int ip);
		void SendChatMessage(int To, bool IsSystemMsg, string Nick, string Msg);
	}

	/// <summary>A serial, modem or serial-over-IP connection of the service.</summary>
	public interface IPort
	{
		uint Number { get; }
		string Name { get; }
		void GetProperties(ref uint Number, ref byte Resource, ref bool Enabled, ref bool VsaEnabled, ref bool CanReceive, ref bool IsExclusive, ref ModemConnectStatus Status, ref PortErrorType Error, ref string Address);
		IUnit LocalUnit { get; }
		bool Opened { get; set; }
		ModemConnectStatus Status { get; }
		void GetCSSUUnitMode(ref bool SrpMode);
		void GetCSSUPortProperties(ref string PortName, ref bool Encrypted, ref bool Server, ref bool SrpMode, ref DateTime Expire, ref string Message, ref CSSULoginProgress Progress);
		void SendLogout();
		/// <summary>Sends a secure unit's (CSSU) login; AuthenticationSource is "RADIUS" or "LOCAL".</summary>
		void SendLogin(string User, string Password, string AuthenticationSource);
	}
}
