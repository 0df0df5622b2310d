using System;
using System.Net;
using System.Net.NetworkInformation;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading;
using System.Windows.Forms;
using VALREVEX;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;
using Microsoft.ManagementConsole.VistaNET.Extensions;

namespace Microsoft.ManagementConsole.VistaNET {
    /// <summary>
    /// The connection to the VistaNET service of a host and the snap-in's tree of its inventory.
    /// </summary>
    public class VNSystem {

        private string m_host;

        public VNSystem(string host) {
            // A null or empty host falls back to "localhost".
            m_host = string.IsNullOrEmpty(host) ? "localhost" : host;

            // The service (its stand-in here) runs on this machine only, so a host name that does
            // not resolve to this machine cannot be connected to.
            if (!IsThisMachine(m_host))
                throw new Exception("The VistaNET service on " + m_host + " cannot be reached.");
            Server = new VALREVEX.Service.Data.COM.Server(new TextLogProvider(null));
            Root = new VNRootNode();

            // The server reads the inventory in the background: the connection is complete once
            // the first inventory is in.
            DateTime timeout = DateTime.Now.AddSeconds(30);
            while (Server.Root == null) {
                if (DateTime.Now > timeout)
                    throw new Exception("The VistaNET service on " + m_host + " sent no inventory.");
                Thread.Sleep(50);
            }
            Server.SignatureChanged += Server_SignatureChanged;
        }

        /// <summary>
        /// A changed inventory or inventory state refreshes the tree (on the tree's thread, once it
        /// is shown).
        /// </summary>
        private void Server_SignatureChanged() {
            DateTime changed = Server.EntityLastChanged > Server.EntityStateLastChanged ? Server.EntityLastChanged : Server.EntityStateLastChanged;
            if (changed == m_LastChanged)
                return;
            m_LastChanged = changed;
            TreeView tree = Root.TreeView;
            if (tree != null && tree.IsHandleCreated && !tree.IsDisposed)
                tree.BeginInvoke((MethodInvoker)Refresh);
        }

        private DateTime m_LastChanged;

        public IServer Server { get; private set; }

        public VNRootNode Root { get; private set; }

        /// <summary>
        /// Rebuilds the tree from the server's inventory; nothing before the first inventory.
        /// </summary>
        public void Refresh() {
            IPhysicalEntity root = Server.Root;
            if (root == null)
                return;
            // The root keeps the caption the snap-in gave it (the customer's name).
            string caption = Root.Data == null ? null : Root.Text;
            Root.UpdateMMC();
            Root.Data = root.ToTreeNode();
            Root.Refresh(false);
            if (caption != null)
                Root.Text = caption;
        }

        /// <summary>
        /// There is no COM here: a ProgId resolves to the class of the service stand-in
        /// (assembly VistaNetService) that carries it; null when none does.
        /// </summary>
        public static Type GetTypeFromProgID(string progID, string host = null) {
            try {
                foreach (Type type in Assembly.Load("VistaNetService").GetTypes()) {
                    var attribute = (ProgIdAttribute)Attribute.GetCustomAttribute(type, typeof(ProgIdAttribute));
                    if (attribute != null && attribute.Value == progID)
                        return type;
                }
            } catch (Exception) {
            }
            return null;
        }

        static bool IsThisMachine(string host) {
            if (string.Equals(host, "localhost", StringComparison.OrdinalIgnoreCase) ||
                string.Equals(host, Environment.MachineName, StringComparison.OrdinalIgnoreCase) ||
                string.Equals(host, Dns.GetHostName(), StringComparison.OrdinalIgnoreCase))
                return true;
            foreach (IPAddress address in Dns.GetHostAddresses(host)) {
                if (IPAddress.IsLoopback(address))
                    return true;
                foreach (NetworkInterface nic in NetworkInterface.GetAllNetworkInterfaces())
                    foreach (UnicastIPAddressInformation local in nic.GetIPProperties().UnicastAddresses)
                        if (local.Address.Equals(address))
                            return true;
            }
            return false;
        }
    }
}
