/*
 * Exposes a COM synchro object through ISynchro. The peer list is converted between a string
 * sequence and a semicolon-joined string. File and scope queries go to indexed COM properties, and
 * outgoing chat goes through SendChatMessage. Two private handlers raise the public ChatMessage
 * and Alert events with the arguments they receive.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using VALREVEX.Service.Enums;
using VistaNetService;
using VALREVEX.Service.SynchroEvent;

namespace VALREVEX.Service.Data
{
    class Synchro : ISynchro, IDisposable
    {
        public event ChatMessageEventHandler ChatMessage;
        public event AlertEventHandler Alert;

        //ChatMessage
        //int From, string Msg
        void m_synchro_ChatMessage(int From, string Msg)
        {
            // The null check skips raising the event when nothing has subscribed, which would
            // otherwise throw NullReferenceException.
            if (ChatMessage != null)
                ChatMessage(From, Msg);
        }
        //Alert
        //string
        void m_synchro_Alert(string message) 
        {
            if (Alert != null)
                Alert(message); 
        }

        private VistaNetService.CH7Synchro m_synchro;

        #region ISynchro Members

        public IEnumerable<string> RemotePeers
        {
            get
            {
                // Empty entries are dropped, so "a;;b;" yields a and b.
                return m_synchro.RemotePeers.Split(new char[] { ';' }, StringSplitOptions.RemoveEmptyEntries);
            }
            set
            {
                // Joining a and b stores "a;b"; a null sequence makes String.Join throw
                // ArgumentNullException.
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
 
        }

        #endregion
    }
}
