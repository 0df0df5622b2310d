/*
 * Wraps the service's CHC16Comm COM connection as IServer, exposing its settings, sessions,
 * discovery, ports, alarms and history as .NET types. Packed strings from the COM side are split
 * into rows and converted into alarms, dates and error-message tuples, while COM collections are
 * wrapped item by item through the Network, Port and Activity factories. SignatureThread loops on
 * the COM signature and raises SignatureChanged when it moves. The loop ends once m_Shutdown is
 * set, and a communication failure outside shutdown shows a message box and exits the application.
 * The private m_hc16com_ handlers pass COM callbacks on to this class's events.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;
using VistaNetService;

namespace VALREVEX.Service.Data
{
    using System.Threading;
    using System.Windows.Forms;
    using VALREVEX.Extensions;
    using VALREVEX.Service.Calls;
    using VALREVEX.Service.CommEvent;
    using VALREVEX.Service.Extensions;
    public class Server : IServer
    {
        
        public event SignatureChangedEventHandler SignatureChanged;
        public event GroupDataChangedEventHandler GroupDataChanged;
        public event ModemStateChangedEventHandler ModemStateChanged;

        private CHC16Comm m_hc16com;
        private Thread m_SignatureThread;
        private Synchro m_Synchro;
        private Passport m_Passport;
        /// <summary>
        /// Set by m_hc16com_ServiceStoped and tested on every pass of SignatureThread. Once it is
        /// true the loop stops, and its catch block no longer shows the error dialog.
        /// </summary>
        private bool m_Shutdown;

        private void m_hc16com_GroupDataChanged()
        {
            if (GroupDataChanged != null)
            {
                GroupDataChanged();
            }
        }

        private void m_hc16com_ModemStateChanged(int ConnectionID, int ConnectionState, int error)
        {
            // The connection ID, state and error code are dropped. ModemStateChanged carries no
            // arguments, so subscribers have to query modem state themselves.
            if (ModemStateChanged != null)
            {
                ModemStateChanged();
            }
        }

        private void m_hc16com_ServiceStoped()
        {
            // The flag is set before Application.Exit so the signature loop ends and its catch
            // block skips the error dialog.
            m_Shutdown = true;
            Application.Exit();
        }

        public FibreFormats FibreDataFormat
        {
            get
            {
                // A failing COM read is reported as FibreFormats.Invalid instead of being thrown.
                // The setter has no such guard and passes the enum's integer value through.
                try
                {
                    return (FibreFormats)m_hc16com.FibreDataFormat;
                }
                catch { }
                return FibreFormats.Invalid;
            }
            set
            {
                m_hc16com.FibreDataFormat = (int)value;
            }
        }

        public UInt16 LangID
        {
            get { return m_hc16com.LangID; }
        }

        public UInt16 LangSetting
        {
            get
            {
                return m_hc16com.LangSetting;
            }
            set
            {
                m_hc16com.LangSetting = value;
            }
        }

        public bool IsConnected
        {
            get { return m_hc16com.IsConnected; }
        }

        public string VistaNETVersion
        {
            get { return m_hc16com.VistaNETVersion; }
        }

        public string VistaNETBuildDate
        {
            get { return m_hc16com.VistaNETBuildDate; }
        }

        public bool VSAConnected
        {
            get
            {
                return m_hc16com.VSAConnected;
            }
            set
            {
                m_hc16com.VSAConnected = value;
            }
        }

        public bool ResourceAutoClose
        {
            get
            {
                return m_hc16com.ResourceAutoClose;
            }
            set
            {
                m_hc16com.ResourceAutoClose = value;
            }
        }

        public uint RemoteDataPort
        {
            get
            {
                return m_hc16com.RemoteDataPort;
            }
            set
            {
                m_hc16com.RemoteDataPort = value;
            }
        }

        public uint SynchronizationPort
        {
            get
            {
                return m_hc16com.SynchronizationPort;
            }
            set
            {
                m_hc16com.SynchronizationPort = value;
            }
        }

        public string StatusBarText
        {
            get { return m_hc16com.StatusBarText; }
        }

        public IEnumerable<Tuple<DateTime, uint, string>> ErrorMessages
        {
            get { return ConvertErrorMessages(m_hc16com.ErrorMessageText); }
        }

        public bool PassportLoaded
        {
            get { return m_hc16com.PassportLoaded; }
        }

        public IEnumerable<INetwork> Networks
        {
            get
            {
                // Cast and Select are deferred, so new Network wrappers are created on each
                // enumeration. Network.Create yields null for a null COM entry.
                return m_hc16com.Networks.Cast<CH7Network>()
                    .Select(n => Network.Create(this, n));
            }
        }

        public INetwork NetworkByType(PathType type)
        {
            // Returns the first network whose Type() matches, or null when none does. Because it
            // enumerates Networks, every call wraps the COM networks again.
            return Networks.FirstOrDefault(n => n.Type() == type);
        }

        public void EraseNodes(ulong StartNodeID, ulong EndNodeID, int SessionID)
        {
            // Passes the start and end node IDs as a range, together with the session ID, straight
            // to the COM call.
            m_hc16com.EraseNodes(StartNodeID, EndNodeID, SessionID);
        }

        public IDictionary<uint, string> UnitTypes
        {
            get; private set;
        }

        public void SetDatapointValue(ulong UnitID, uint GroupIndex, uint DatapointIndex, uint ItemIndex, int SessionID, string newVal)
        {
            m_hc16com.SetDatapointValue(UnitID, GroupIndex, DatapointIndex, ItemIndex, SessionID, newVal);
        }


        public void ConfigureDone()
        {
            m_hc16com.ConfigureDone();
        }

        public int CreateConfigSession(string User, ulong Psw, uint Seconds)
        {
            var sid = 0;
            // The session ID comes back from the COM call through the out parameter. The 0
            // initializer is only a placeholder that the call overwrites.
            m_hc16com.CreateConfigSession(User, Psw, Seconds, out sid);
            return sid;
        }

        public bool IsAdminSession(int SessionID)
        {
            // IsAdminSession and IsDiscoverEnabledSession below are indexed COM properties keyed
            // by session ID, read fresh on each call.
            return m_hc16com.IsAdminSession[SessionID];
        }

        public int SessionID
        {
            // SessionID, SessionUser and SessionExpireTime call COM methods on every get and cache
            // nothing.
            get { return m_hc16com.GetSessionID(); }
        }

        public string SessionUser
        {
            get { return m_hc16com.GetSessionUser(); }
        }

        public void KillConfigSession()
        {
            m_hc16com.KillConfigSession();
        }

        public DateTime SessionExpireTime
        {
            get { return m_hc16com.SessionExpireTime(); }
        }

        public bool IsDiscoverEnabledSession(int SessionID)
        {
            return m_hc16com.IsDiscoverEnabledSession[SessionID];
        }

        public IPassport Passport
        {
            get { return m_Passport; }
        }

        public uint Signature
        {
            get
            {
                // Every signature getter from here down returns 0 when the COM read throws, so 0
                // also means the service could not be read. A caller that compares successive
                // signatures therefore sees a change when the connection fails and again when it
                // recovers.
                try
                {
                    return m_hc16com.Signature;
                }
                catch { }
                return 0;
            }
        }

        public uint InventorySignature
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

        public uint ActiveAlarmSignature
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

        public uint ActivitySignature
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

        public uint AlarmLogSignature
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

        public uint AlarmHistorySignature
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

        public uint InfoSignature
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

        public uint LocalConnectionSignature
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

        public uint VsaLicenseSignature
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

        public uint StatusBarSignature
        {
            get
            {
                try
                {
                    return m_hc16com.StatusBarSignature;
                }
                catch { }
                return 0;
            }
        }

        public uint ErrorMessageSignature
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

        public IList<IPort> Ports
        {
            get
            {
                // Ports, LocalPorts and ModemPorts each build a new list of new Port wrappers on
                // every get, so two reads never share wrapper instances.
                return new List<IPort>(m_hc16com.Ports.Cast<CH7Port>().Select(s => Port.Create(this, s)));
            }
        }

        public IList<IPort> LocalPorts
        {
            get
            {
                return new List<IPort>(m_hc16com.LocalPorts.Cast<CH7Port>().Select(s => Port.Create(this, s)));
            }
        }

        public IList<IPort> ModemPorts
        {
            get
            {
                return new List<IPort>(m_hc16com.ModemPorts.Cast<CH7Port>().Select(s => Port.Create(this, s)));
            }
        }

        public IPort PortByNumber(byte PortNumber)
        {
            return Port.Create(this, m_hc16com.PortByNumber[PortNumber]);
        }

        public void RefreshPorts()
        {
            m_hc16com.RefreshPorts();
        }

        public void SetLocalPort(byte PortNo, bool Enable, bool Vsa, string Address)
        {
            m_hc16com.SetLocalPort(PortNo, Enable, Vsa, Address);
        }

        public void RemoveLocalPort(byte PortNo)
        {
            m_hc16com.RemoveLocalPort(PortNo);
        }

        public IDictionary<uint, string> ModemLines
        {
            get
            {
                // Each row maps field 0, converted to a 32-bit key, to field 1. ToDictionary
                // throws if two rows share a key, and Convert throws on a non-numeric key.
                return m_hc16com.TapiLines.SplitVector2().ToDictionary(s => Convert.ToUInt32(s[0]), s => s[1]);
            }
        }

        public void QueueDiscovery(bool Rediscover, ulong StartNodeID, ulong EndNodeID, int SessionID)
        {
            m_hc16com.QueueDiscovery(Rediscover, StartNodeID, EndNodeID, SessionID);
        }

        public bool DiscoveryInProgress
        {
            get { return m_hc16com.DiscoveryInProgress; }
        }

        public void StopDiscovery()
        {
            m_hc16com.StopDiscovery();
        }

        public IEnumerable<IAlarm> GetActiveAlarms(ulong StartNodeID, ulong EndNodeID)
        {
            // ConvertAlarms returns null when the COM call returns null. Callers of the alarm
            // queries must handle a null sequence, not only an empty one.
            return ConvertAlarms(m_hc16com.GetActiveAlarms(StartNodeID, EndNodeID));
        }

        public IEnumerable<IAlarm> HistoricalAlarms(ulong StartNodeID, ulong EndNodeID, DateTime Start, DateTime End, bool GroupRepeating)
        {
            // HistoricalAlarms is an indexed COM property taking five keys: the node range, the
            // time window and the grouping flag.
            return ConvertAlarms(m_hc16com.HistoricalAlarms[StartNodeID, EndNodeID, Start, End, GroupRepeating]);
        }

        public IEnumerable<IActivity> HistoricalActivities(ulong StartNodeID, ulong EndNodeID, DateTime StartDate, DateTime EndDate)
        {
            // Copied into a List at once, unlike the alarm and date queries, whose rows are parsed
            // lazily.
            return new List<IActivity>(
                m_hc16com.HistoricalActivities[StartNodeID, EndNodeID, StartDate, EndDate]
                .Cast<CH7Activity>().Select(v => Activity.Create(v)));
        }

        public IEnumerable<DateTime> HistoryDays(byte Type)
        {
            // COM failures here become null. ConvertDateTimes is deferred, so a malformed date
            // element throws only later during enumeration, outside this try.
            try
            {
                return ConvertDateTimes(m_hc16com.HistoryDays[Type]);
            }
            catch { }
            return null;
        }

        public IEnumerable<IAlarm> NewAlarms
        {
            get
            {
                return ConvertAlarms(m_hc16com.NewAlarms);
            }
        }

        public uint AlarmCount
        {
            get { return m_hc16com.AlarmCount; }
        }

        public void GetSnmpSettings(out int TrapVersion, out string Community, out string TrapCommunity, out string Destinations)
        {
            // The four out values come straight from the COM call, and SaveSnmpSettings writes the
            // same four back.
            m_hc16com.GetSnmpSettings(out TrapVersion, out Community, out TrapCommunity, out Destinations);
        }

        public void SaveSnmpSettings(int TrapVersion, string Community, string TrapCommunity, string Destinations)
        {
            m_hc16com.SaveSnmpSettings(TrapVersion, Community, TrapCommunity, Destinations);
        }

        private void SignatureThread()
        {
            try
            {
                // lastSig starts at 0 while newSig holds the live value, so the first pass raises
                // SignatureChanged unless the live signature is itself 0.
                uint lastSig = 0;
                uint newSig = m_hc16com.Signature;
                while (!m_Shutdown)
                {
                    try
                    {
                        // An exception from a subscriber is swallowed here, so one failing handler
                        // cannot end the loop.
                        if (lastSig != newSig && SignatureChanged != null)
                        {
                            SignatureChanged();
                        }
                    }
                    catch { }
                    Thread.Sleep(100);
                    lastSig = newSig;
                    // SignatureWait receives the value just seen and returns the next one to
                    // compare. For example, with newSig 5 and a return of 7, the next pass sees 5
                    // != 7 and raises the event.
                    newSig = m_hc16com.SignatureWait(newSig);
                }
            }
            catch (Exception ex)
            {
                // Reached when the initial Signature read or SignatureWait throws. Outside
                // shutdown, the user is told and the application exits through the same path as
                // the service-stopped callback.
                if (!m_Shutdown)
                {
                    var msg = string.Format("Error communicating with server:\r\n{0}.\r\n\r\nVistaNET will now exit.",
                                            ex.Message);
                    MessageBox.Show(msg, "Shutdown", MessageBoxButtons.OK);
                    try
                    {
                        m_hc16com_ServiceStoped();
                    }
                    catch {}
                }
            }
        }
        

        private IEnumerable<IAlarm> ConvertAlarms(string str)
        {
            if (str != null)
            {
                // Each element from SplitVector goes to Alarm.CreateFromTsvString as it is
                // enumerated. A null COM string yields null, not an empty sequence.
                return str.SplitVector().Select(s => Alarm.CreateFromTsvString(s));
            }
            return null;
        }

        private IEnumerable<DateTime> ConvertDateTimes(string str)
        {
            if (str != null)
            {
                // Each element is parsed as an unsigned Unix time and converted by
                // Static.FromUnixTime. Convert.ToUInt64 throws on a non-numeric or negative
                // element when the sequence is enumerated.
                return str.SplitVector().Select(s => Static.FromUnixTime(Convert.ToUInt64(s)));
            }
            return null;
        }

        private IEnumerable<Tuple<DateTime, uint, string>> ConvertErrorMessages(string str)
        {
            // A null COM string becomes an empty list, so ErrorMessages never returns null.
            if (str ==null)
                return new List<Tuple<DateTime, uint, string>>();
            // Each row is read as field 0 Unix time, field 1 a 32-bit number and field 2 the
            // message text, built lazily per enumeration.
            return str.SplitVector2()
                .Select(s =>
                        new Tuple<DateTime, uint, string>(Static.FromUnixTime(Convert.ToUInt64(s[0])), Convert.ToUInt32(s[1]), s[2]));
        }
    }
}
