/*
 * Wraps a COM port as IPort, forwarding reads and writes to it and converting integer status and
 * error codes into ModemConnectStatus and PortErrorType. The LocalUnit wrapper is made on each
 * access with the Server given at creation. The finalizer releases the COM reference.
 */
using System;
using VALREVEX.Service.Structs;
using VALREVEX.Service.Enums;
using System.Runtime.InteropServices;

namespace VALREVEX.Service.Data
{
	class Port : IPort
	{
		#region Fields

		Server m_Server;
		private VistaNetService.CH7Port m_H7Port;

		#endregion

		#region Construction

		private Port(Server server, VistaNetService.CH7Port H7Port)
		{
			m_Server = server;
			m_H7Port = H7Port;
		}

        ~Port()
        {
            if (m_H7Port != null)
            {
                Marshal.ReleaseComObject(m_H7Port);
            }
            m_H7Port = null;
		    m_Server = null;
		}

        /// <summary>
        /// A null COM port yields null instead of a wrapper.
        /// </summary>
        public static IPort Create(Server server, VistaNetService.CH7Port v)
		{
			if (v != null)
			    return new Port(server, v);
			return null;
		} 

		#endregion

		#region IPort Members

		public uint Number
		{
			get
			{
				return m_H7Port.Number;
			}
		}

		public string Name
		{
			get
			{
				return m_H7Port.Name;
			}
		}

		public void GetProperties(
			out uint Number,
			out byte UnitType,
			out bool Enabled,
			out bool VsaRequested,
			out bool VsaSupported,
			out bool VsaEnabled,
			out ModemConnectStatus Status,
			out PortErrorType Error,
			out string Address
			)
		{
			// The COM call fills these integers, which are then cast to the enums. A code with no
			// matching enum member is kept as that number, not rejected.
			Int32 intStatus = 0;
			Int32 intError = 0;
			m_H7Port.GetProperties(out Number, out UnitType, out Enabled,out VsaRequested,out VsaSupported, out VsaEnabled, out intStatus, out intError, out Address);
            Status = (ModemConnectStatus)intStatus;
            Error = (PortErrorType)intError;
		}

		public IUnit LocalUnit 
		{ 
			// A fresh Unit wrapper is made on every read.
			get { return Unit.Create(m_Server, m_H7Port.LocalUnit); } 
		}

		public bool Opened
		{
			get
			{
				return m_H7Port.Opened;
			}
			set
			{
				m_H7Port.Opened = value;
			}
		}

		public ModemConnectStatus Status
		{
			get
			{
                return (ModemConnectStatus)m_H7Port.Status;
			}
		}

		#endregion
	}
}
