using System;
using System.Diagnostics;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
    /// <summary>
    /// The members of Static that use the service contracts.
    /// </summary>
    public static partial class Static
    {
        /// <summary>
        /// Writes the exception with its stack trace to the debug output and, when a server is
        /// given, to its log.
        /// </summary>
        public static void ExDebugInfo(Exception ex, IServer server = null)
        {
            if (ex == null) return;
            Debug.WriteLine(ex.ToString());
            if (server != null && server.LogFile != null)
            {
                server.LogFile.DebugEntry(ex.ToString());
            }
        }

        public static string GetActionTypeString(ActionType action)
        {
            switch (action)
            {
                case ActionType.Startup: return "Startup";
                case ActionType.Login: return "Login";
                case ActionType.Configuration: return "Configuration";
                case ActionType.Discovery: return "Discovery";
                case ActionType.Erase: return "Erase";
                case ActionType.UnitReset: return "Unit Reset";
                case ActionType.UserConfig: return "User Config";
                case ActionType.OptionChanged: return "Option Changed";
                case ActionType.OperatorAlert: return "Operator Alert";
                case ActionType.FRAViewOpened: return "FRA View Opened";
                default: return "";
            }
        }

        /// <summary>
        /// The alarm type of a node status word. Bits 0-11 are the left side and 12-23 the right
        /// side (RDI bits 0-1, test bits 2-4, alarms in bits 5-8, timing in bits 9-11): an alarm
        /// on both sides is BothError, on one side MajorError, RDI or test bits alone a Warning.
        /// </summary>
        public static NodeAlarmTypes GetAlarmStatus(ulong status)
        {
            bool left = (status & 0x1E0UL) != 0;
            bool right = (status & 0x1E0000UL) != 0;
            if (left && right) return NodeAlarmTypes.BothError;
            if (left || right) return NodeAlarmTypes.MajorError;
            if ((status & 0x01F01FUL) != 0) return NodeAlarmTypes.Warning;
            return NodeAlarmTypes.None;
        }
    }
}
