/*
 * Holds one activity log record as a bindable object: each settable property stores its backing
 * field and raises PropertyChanged with its own name, while the read-only ...AsString properties
 * turn the action, location flag, result and packed IPv4 address into display text on each read.
 * Those text properties raise no notification of their own, so a binding to one refreshes only
 * when something makes it re-read the value.
 */
using System;
using System.ComponentModel;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
    /// <summary>
    ///  Represents an Activity that happened on the NMS and Units related to ENS
    /// </summary>
    public class ActivityEntry : INotifyPropertyChanged
    {
        private ulong m_ActivityLogID;
        private ActionType m_Action;
        private DateTime m_StartedAt;
        private DateTime m_EndedAt;
        private string m_Path;
        private string m_Unit;
        private string m_User;
        private bool m_LocNMS;
        private bool m_Result;
        private string m_Description;
        /// <summary>
        /// IPv4 address packed into 32 bits; IPAsString prints its least significant byte first.
        /// </summary>
        private uint m_IP;
        private ulong m_NodeID;

        public ulong ActivityLogID
        {
            get { return m_ActivityLogID; }
            set { m_ActivityLogID = value; NotifyPropertyChanged("ActivityLogID"); }
        }

        public ActionType Action
        {
            get { return m_Action; }
            set { m_Action = value; NotifyPropertyChanged("Action"); }
        }

        /// <summary>
        /// Maps each listed ActionType to its display label; any value not listed in the switch
        /// gives an empty string.
        /// </summary>
        public string ActionAsString
        {
            get
            {
                switch (m_Action)
                {
                    case ActionType.Configuration:
                        return "Configuration";
                    case ActionType.Discovery:
                        return "Discovery";
                    case ActionType.Erase:
                        return "Erase";
                    case ActionType.Login:
                        return "Login";
                    case ActionType.Startup:
                        return "Startup";
                    case ActionType.UnitReset:
                        return "Unit Reset";
                    case ActionType.UserConfig:
                        return "User Config";
                    default:
                        return "";
                }
            }
        }

        public DateTime StartedAt
        {
            get { return m_StartedAt; }
            set { m_StartedAt = value; NotifyPropertyChanged("StartedAt"); }
        }

        public DateTime EndedAt
        {
            get { return m_EndedAt; }
            set { m_EndedAt = value; NotifyPropertyChanged("EndedAt"); }
        }

        public string Path
        {
            get { return m_Path; }
            set { m_Path = value; NotifyPropertyChanged("Path"); }
        }

        public string Unit
        {
            get { return m_Unit; }
            set { m_Unit = value; NotifyPropertyChanged("Unit"); }
        }

        public string User
        {
            get { return m_User; }
            set { m_User = value; NotifyPropertyChanged("User"); }
        }

        public bool LocNMS
        {
            get { return m_LocNMS; }
            set { m_LocNMS = value; NotifyPropertyChanged("LocNMS"); }
        }

        /// <summary>
        /// True shows as "Local", false as "NMS".
        /// </summary>
        public string LocNMSAsString
        {
            get
            {
                if (m_LocNMS)
                    return "Local";
                else
                    return "NMS";
            }
        }

        public bool Result
        {
            get { return m_Result; }
            set { m_Result = value; NotifyPropertyChanged("Result"); }
        }

        /// <summary>
        /// True shows as "Success", false as "Fail".
        /// </summary>
        public string ResultAsString
        {
            get
            {
                if (m_Result)
                    return "Success";
                else
                    return "Fail";
            }
        }

        public string Description
        {
            get { return m_Description; }
            set { m_Description = value; NotifyPropertyChanged("Description"); }
        }

        public uint IP
        {
            get { return m_IP; }
            set { m_IP = value; NotifyPropertyChanged("IP"); }
        }

        public string IPAsString
        {
            get
            {
                return ULongToIP(m_IP);
            }
        }

        public ulong NodeID
        {
            get { return m_NodeID; }
            set { m_NodeID = value; NotifyPropertyChanged("NodeID"); }
        }

        public event PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// Does nothing when no listener is attached; otherwise listeners run synchronously before
        /// the setter returns.
        /// </summary>
        private void NotifyPropertyChanged(string propertyName)
        {
            if (PropertyChanged != null)
                PropertyChanged(this, new PropertyChangedEventArgs(propertyName));
        }

        public static string ULongToIP(uint longIP)
        {
            string rtnValue = string.Empty;
            for (int i = 0; i < 4; i++)
            {
                // The mask keeps each piece in the range 0 to 255.
                int piece = (int)longIP & 0xFF;
                longIP = longIP >> 8;

                // The first piece starts the string and later pieces get a dot in front, so the
                // result has no leading or trailing dot.
                if (i == 0)
                    rtnValue = piece.ToString();
                else
                    rtnValue = rtnValue + '.' + piece;
            }
            return rtnValue;
        }
    }
}
