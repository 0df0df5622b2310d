using System;
using System.Linq;
using System.Threading;
using VALREVEX.Extensions;
using VistaNetService;

namespace VALREVEX.Service.Data.COM
{
	/// <summary>
	/// The rest of COM.Server: construction and disposal. The constructor hooks the service's
	/// events, wraps its passport and synchro objects, reads the unit type table and starts the
	/// signature thread and the watchdog timer.
	/// </summary>
	public sealed partial class Server
	{
		public Server(ILogProvider LogProvider)
		{
			LogFile = LogProvider;
			m_Physical = new System.Collections.Generic.Dictionary<int, IPhysicalEntity>();

			m_hc16com.ModemStateChanged += m_hc16com_ModemStateChanged;
			m_hc16com.ServiceStoped += m_hc16com_ServiceStoped;
			m_hc16com.TextToConsole += m_hc16com_TextToConsole;

			m_Passport = new Passport(m_hc16com.Passport);
			m_Synchro = new Synchro(m_hc16com.Synchro);

			// Unit type rows: type ID and name.
			UnitTypes = m_hc16com.UnitTypes.SplitVector2().ToDictionary(row => Convert.ToUInt32(row[0]), row => row[1]);

			m_hMonitor = new CHMonitor();
			m_hMonitor.DataRead += m_hMonitor_DataRead;
			m_hMonitor.DataWrite += m_hMonitor_DataWrite;

			m_WatchDogTimer = new System.Timers.Timer(m_WatchDogTimeout * 1000);
			m_WatchDogTimer.Elapsed += m_WatchDogTimer_Elapsed;
			m_WatchDogTimer.Start();

			m_SignatureThread = new Thread(SignatureThread);
			m_SignatureThread.Name = "SignatureThread";
			m_SignatureThread.IsBackground = true;
			m_SignatureThread.Start();
		}

		/// <summary>
		/// The system's fibre data format, as the old generation read it; a service failure gives
		/// Invalid rather than an exception.
		/// </summary>
		public Enums.FibreFormats FibreDataFormat()
		{
			try
			{
				return (Enums.FibreFormats)m_hc16com.FibreDataFormat;
			}
			catch { }
			return Enums.FibreFormats.Invalid;
		}

		private void m_hMonitor_DataRead(string address, string data)
		{
			if (ReadEndpoint != null) ReadEndpoint(address, data);
		}

		private void m_hMonitor_DataWrite(string address, string data)
		{
			if (WriteEndpoint != null) WriteEndpoint(address, data);
		}

		/// <summary>
		/// Stops the signature thread (it ends after its current wait) and the watchdog, unhooks the
		/// service's events and releases the wrapped objects.
		/// </summary>
		public void Dispose()
		{
			m_Shutdown = true;
			if (m_WatchDogTimer != null)
			{
				m_WatchDogTimer.Stop();
				m_WatchDogTimer.Dispose();
				m_WatchDogTimer = null;
			}
			if (m_SignatureThread != null && m_SignatureThread != Thread.CurrentThread)
				m_SignatureThread.Join(5000);
			m_SignatureThread = null;

			if (m_hMonitor != null)
			{
				m_hMonitor.DataRead -= m_hMonitor_DataRead;
				m_hMonitor.DataWrite -= m_hMonitor_DataWrite;
				if (System.Runtime.InteropServices.Marshal.IsComObject(m_hMonitor))
					System.Runtime.InteropServices.Marshal.ReleaseComObject(m_hMonitor);
				m_hMonitor = null;
			}
			if (m_Synchro != null)
				m_Synchro.Dispose();
			if (m_Passport != null)
				m_Passport.Dispose();
			if (m_hc16com != null)
			{
				m_hc16com.ModemStateChanged -= m_hc16com_ModemStateChanged;
				m_hc16com.ServiceStoped -= m_hc16com_ServiceStoped;
				m_hc16com.TextToConsole -= m_hc16com_TextToConsole;
				if (System.Runtime.InteropServices.Marshal.IsComObject(m_hc16com))
					System.Runtime.InteropServices.Marshal.ReleaseComObject(m_hc16com);
			}
		}
	}
}
