using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Microsoft.ManagementConsole.VistaNET.Extensions;
using VALREVEX;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace Microsoft.ManagementConsole.VistaNET
{
    /// <summary>
    /// The operations behind the actions pane: each action tag reaches the node handler it names.
    /// Tags 31 to 41 and -1 are the actions VNView and VNUnitView list; 42 and up are the
    /// operations a node offers through its Supports* members.
    /// </summary>
    internal static class VNActions
    {
        public const int StartDiscovery = 31;
        public const int StopDiscovery = 32;
        public const int CollapseTree = 33;
        public const int ExpandTree = 34;
        public const int ExpandToAlarms = 35;
        public const int LogIn = 36;
        public const int ActiveServices = 37;
        public const int Connections = 38;
        public const int Print = 39;
        public const int Save = 40;
        public const int Restore = 41;
        public const int SetAlias = -1;
        public const int Rediscover = 42;
        public const int Erase = 43;
        public const int OpenLeftUnitWindow = 44;
        public const int OpenRightUnitWindow = 45;
        public const int ResetSU = 46;
        public const int SetMaxHops = 47;
        public const int ClearYellow = 48;
        public const int FindNode = 49;
        public const int RefreshTree = 50;

        /// <summary>
        /// The node operations the node supports, as tag and caption.
        /// </summary>
        public static IEnumerable<KeyValuePair<int, string>> NodeActions(VNSnapIn snapIn, VNNode node)
        {
            var actions = new List<KeyValuePair<int, string>>();
            if (Supports(() => node.SupportsRefreshTree)) actions.Add(new KeyValuePair<int, string>(RefreshTree, "Refresh Tree"));
            if (Supports(() => node.SupportsRediscover)) actions.Add(new KeyValuePair<int, string>(Rediscover, "Rediscover"));
            if (Supports(() => node.SupportsErase)) actions.Add(new KeyValuePair<int, string>(Erase, "Erase"));
            if (Supports(() => node.SupportsAlias)) actions.Add(new KeyValuePair<int, string>(SetAlias, "Set Alias"));
            if (Supports(() => node.SupportsLeftUnitWindow)) actions.Add(new KeyValuePair<int, string>(OpenLeftUnitWindow, "Open Left Unit Window"));
            if (Supports(() => node.SupportsRightUnitWindow)) actions.Add(new KeyValuePair<int, string>(OpenRightUnitWindow, "Open Right Unit Window"));
            if (Supports(() => node.SupportsResetSU)) actions.Add(new KeyValuePair<int, string>(ResetSU, "Reset SU"));
            if (Supports(() => node.SupportsSetMaxHops)) actions.Add(new KeyValuePair<int, string>(SetMaxHops, "Set Max Hops"));
            if (Supports(() => node.SupportsClearYellow)) actions.Add(new KeyValuePair<int, string>(ClearYellow, "Clear Yellow"));
            actions.Add(new KeyValuePair<int, string>(FindNode, "Find Node by ID"));
            return actions;
        }

        static bool Supports(Func<bool> flag)
        {
            try
            {
                return flag();
            }
            catch
            {
                return false;
            }
        }

        public static void Execute(VNSnapIn snapIn, VNNode node, int tag)
        {
            IServer server = snapIn.m_Server;
            switch (tag)
            {
                case StartDiscovery:
                    Discover(server, node, false, false);
                    break;
                case Rediscover:
                    if (node.SupportsRediscover)
                        Discover(server, node, false, true);
                    break;
                case Erase:
                    if (node.SupportsErase)
                        Discover(server, node, true, false);
                    break;
                case StopDiscovery:
                    {
                        int sessionID = SessionDlg.GetSessionID(server, SessionType.PowerUser);
                        if (sessionID == 0)
                            return;
                        foreach (Discovery d in server.Discoveries())
                        {
                            if (d.State == DiscoveryState.Queued || d.State == DiscoveryState.Running)
                                server.SetDiscoveryState(d.ID, DiscoveryState.Stopped, sessionID);
                        }
                        break;
                    }
                case CollapseTree:
                    node.Collapse(false);
                    break;
                case ExpandTree:
                    node.ExpandAll();
                    break;
                case ExpandToAlarms:
                    node.ShowAlarms();
                    break;
                case LogIn:
                    LogInOut(server, node);
                    break;
                case ActiveServices:
                    new BTView(server).Show();
                    break;
                case Connections:
                    new PortConnectionsForm(server).Show();
                    break;
                case Save:
                    SaveUCF(snapIn, node);
                    break;
                case SetAlias:
                    {
                        if (!node.SupportsAlias)
                            return;
                        string alias = Ask("Set Alias", "Alias of " + node.Text + ":", node.Alias, true);
                        if (alias == null)
                            return;
                        node.Alias = alias;
                        node.UpdateText();
                        break;
                    }
                case OpenLeftUnitWindow:
                    if (node.SupportsLeftUnitWindow)
                        node.OnOpenLeftUnitWindow(snapIn.UnitWindow);
                    break;
                case OpenRightUnitWindow:
                    if (node.SupportsRightUnitWindow)
                        node.OnOpenRightUnitWindow(snapIn.UnitWindow);
                    break;
                case ResetSU:
                    {
                        int sessionID = SessionDlg.GetSessionID(server, SessionType.PowerUser);
                        node.OnResetSU(sessionID, "Reset the service unit of " + node.Text + "?", "Reset SU");
                        break;
                    }
                case SetMaxHops:
                    {
                        if (!node.SupportsSetMaxHops)
                            return;
                        string text = Ask("Set Max Hops", "Maximum number of hops:", "", false);
                        int hops;
                        if (text == null || !int.TryParse(text, out hops))
                            return;
                        int sessionID = SessionDlg.GetSessionID(server, SessionType.PowerUser);
                        node.OnSetMaxHops(server, sessionID, hops);
                        break;
                    }
                case ClearYellow:
                    {
                        int sessionID = SessionDlg.GetSessionID(server, SessionType.PowerUser);
                        node.OnClearYellow(server, sessionID);
                        break;
                    }
                case FindNode:
                    {
                        string text = Ask("Find Node", "Physical ID:", "", false);
                        int id;
                        if (text == null || !int.TryParse(text, out id))
                            return;
                        VNNode root = node;
                        while (root.Parent is VNNode)
                            root = (VNNode)root.Parent;
                        bool right = false;
                        VNNode found = root.NodeByID(id, ref right);
                        if (found != null)
                        {
                            found.EnsureVisible();
                            if (found.TreeView != null)
                                found.TreeView.SelectedNode = found;
                        }
                        break;
                    }
                case RefreshTree:
                    if (node.SupportsRefreshTree && snapIn.m_System != null)
                        snapIn.m_System.Refresh();
                    break;
            }
        }

        /// <summary>
        /// Queues a discovery of the node's range: the whole network for the root or a network,
        /// otherwise the ring or node the node shows (by name).
        /// </summary>
        static void Discover(IServer server, VNNode node, bool erase, bool rediscover)
        {
            int sessionID = SessionDlg.GetSessionID(server, SessionType.PowerUser);
            if (sessionID == 0)
                return;
            server.QueueDiscovery(erase, rediscover, false, DiscoveryRange(node), sessionID);
        }

        public static string DiscoveryRange(VNNode node)
        {
            if (node is VNRootNode || node is VNNetworkNode || node.Data == null || node.Data.Left == null)
                return "";
            return node.Data.Left.Name;
        }

        /// <summary>
        /// A secure unit logs in or out with its own dialog; elsewhere the action toggles the
        /// user's configuration session.
        /// </summary>
        static void LogInOut(IServer server, VNNode node)
        {
            bool loggedIn = false;
            bool unitLogin = false;
            try
            {
                unitLogin = node.SupportsLogin(server, ref loggedIn);
            }
            catch
            {
            }
            if (unitLogin)
            {
                int sessionID = SessionDlg.GetSessionID(server, SessionType.PowerUser);
                if (loggedIn)
                    node.OnLogout(server, sessionID, node.Text);
                else
                    using (CSSULoginDlg dlg = new CSSULoginDlg())
                        node.OnLogin(server, sessionID, node.Text, dlg);
                return;
            }
            if (server.SessionID != 0)
                server.KillConfigSession();
            else
                SessionDlg.GetSessionID(server, SessionType.PowerUser);
        }

        /// <summary>
        /// Saves the UCF files of the node's units under a folder the user picks.
        /// </summary>
        static void SaveUCF(VNSnapIn snapIn, VNNode node)
        {
            if (!node.SupportsSaveUCF)
                return;
            string path;
            using (FolderBrowserDialog dlg = new FolderBrowserDialog())
            {
                dlg.Description = "Save the unit configuration files of " + node.Text;
                if (dlg.ShowDialog() != DialogResult.OK)
                    return;
                path = dlg.SelectedPath;
            }
            node.OnSaveUCF(snapIn.UnitWindow, node, path);
        }

        /// <summary>
        /// Asks for one line of text; null when cancelled.
        /// </summary>
        static string Ask(string title, string prompt, string value, bool allowBlank)
        {
            using (TextInputBox box = new TextInputBox())
            {
                box.Title = title;
                box.Prompt = prompt;
                box.Result = value;
                box.AllowBlank = allowBlank;
                return box.ShowDialog() == DialogResult.OK ? box.Result : null;
            }
        }
    }
}
