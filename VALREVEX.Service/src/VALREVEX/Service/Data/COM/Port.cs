using System;
using VALREVEX.Service.Structs;
using VALREVEX.Service.Enums;
using System.Runtime.InteropServices;

namespace VALREVEX.Service.Data.COM
{
	/// <summary>
	/// Wraps one native port (after the old Data.Port); enum values are cast from the integers the
	/// native side returns. The arguments of GetProperties follow its caller (H7Engine).
	/// </summary>
	class Port : IPort
	{
		Server m_Server;
		private VistaNetService.CH7Port m_H7Port;

		private Port(Server server, VistaNetService.CH7Port H7Port)
		{
			m_Server = server;
			m_H7Port = H7Port;
		}

		~Port()
		{
			if (m_H7Port != null && Marshal.IsComObject(m_H7Port))
			{
				Marshal.ReleaseComObject(m_H7Port);
			}
			m_H7Port = null;
			m_Server = null;
		}

		public static IPort Create(Server server, VistaNetService.CH7Port v)
		{
			if (v != null)
				return new Port(server, v);
			return null;
		}

		public uint Number
		{
			get { return m_H7Port.Number; }
		}

		public string Name
		{
			get { return m_H7Port.Name; }
		}

		public void GetProperties(ref uint Number, ref byte Resource, ref bool Enabled, ref bool VsaEnabled, ref bool CanReceive, ref bool IsExclusive, ref ModemConnectStatus Status, ref PortErrorType Error, ref string Address)
		{
			Int32 intStatus = 0;
			Int32 intError = 0;
			m_H7Port.GetProperties(out Number, out Resource, out Enabled, out VsaEnabled, out CanReceive, out IsExclusive, out intStatus, out intError, out Address);
			Status = (ModemConnectStatus)intStatus;
			Error = (PortErrorType)intError;
		}

		public IUnit LocalUnit
		{
			get { return Unit.Create(m_Server, m_H7Port.LocalUnit); }
		}

		public bool Opened
		{
			get { return m_H7Port.Opened; }
			set { m_H7Port.Opened = value; }
		}

		public ModemConnectStatus Status
		{
			get { return (ModemConnectStatus)m_H7Port.Status; }
		}

		public void GetCSSUUnitMode(ref bool SrpMode)
		{
			m_H7Port.GetCSSUUnitMode(out SrpMode);
		}

		public void GetCSSUPortProperties(ref string PortName, ref bool Encrypted, ref bool Server, ref bool SrpMode, ref DateTime Expire, ref string Message, ref CSSULoginProgress Progress)
		{
			int progress = 0;
			m_H7Port.GetCSSUPortProperties(out PortName, out Encrypted, out Server, out SrpMode, out Expire, out Message, out progress);
			Progress = (CSSULoginProgress)progress;
		}

		public void SendLogin(string User, string Password, string AuthenticationSource)
		{
			m_H7Port.SendLogin(User, Password, AuthenticationSource);
		}

		public void SendLogout()
		{
			m_H7Port.SendLogout();
		}
	}
}
