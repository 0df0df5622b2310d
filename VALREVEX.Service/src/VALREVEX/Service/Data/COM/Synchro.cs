using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;
using VistaNetService;
using VALREVEX.Service.SynchroEvent;

namespace VALREVEX.Service.Data.COM
{
    /// <summary>
    /// Relays native chat events to managed subscribers and passes peer and transfer queries
    /// through (after the old Data.Synchro). Alerts come from the server's signature thread
    /// through SendAlert.
    /// </summary>
    class Synchro : ISynchro, IDisposable
    {
        public event ChatMessageEventHandler ChatMessage;
        public event AlertEventHandler Alert;

        private VistaNetService.CH7Synchro m_synchro;

        public Synchro(VistaNetService.CH7Synchro synchro)
        {
            m_synchro = synchro;
            m_synchro.ChatMessage += m_synchro_ChatMessage;
        }

        void m_synchro_ChatMessage(int From, string Msg)
        {
            if (ChatMessage != null)
                ChatMessage(From, Msg);
        }

        /// <summary>True while anyone listens to Alert; the server fetches alerts only then.</summary>
        internal bool HasAlertListners
        {
            get { return Alert != null; }
        }

        internal void SendAlert(string message)
        {
            var alert = Alert;
            if (alert != null)
                alert(message);
        }

        #region ISynchro Members

        public IEnumerable<string> RemotePeers
        {
            get
            {
                // Peers are stored as one semicolon-separated string; empty entries are dropped.
                return m_synchro.RemotePeers.Split(new char[] { ';' }, StringSplitOptions.RemoveEmptyEntries);
            }
            set
            {
                m_synchro.RemotePeers = String.Join(";", value);
            }
        }

        public string Torrents
        {
            get { return m_synchro.Torrents; }
        }

        public string Files(string hash)
        {
            return m_synchro.get_Files(hash);
        }

        public string Scopes(int ip)
        {
            return m_synchro.get_Scopes(ip);
        }

        public void SendChatMessage(int To, bool IsSystemMsg, string Nick, string Msg)
        {
            m_synchro.SendChatMessage(To, IsSystemMsg, Nick, Msg);
        }

        #endregion

        #region IDisposable Members

        public void Dispose()
        {
            if (m_synchro != null)
            {
                m_synchro.ChatMessage -= m_synchro_ChatMessage;
                if (Marshal.IsComObject(m_synchro))
                    Marshal.ReleaseComObject(m_synchro);
            }
            m_synchro = null;
        }

        #endregion
    }
}
