/*
 * Tree node for a unit reached through local access. It stores its alias on the unit's first
 * parent, captions itself from the parent node's leftmost entity, derives a security mode from
 * that parent's last URI, and opens the unit window on the left side. For units with base code
 * N10D10, display option 11 and firmware step 2, the login members find the port by the number
 * before the slash in the parent entity's name, then query it, fill the login dialog or send a
 * logout. OnLogin and OnLogout both call SupportsLogin first and return when it is false.
 */
using System;
using System.Windows.Forms;
using Microsoft.ManagementConsole;
using VALREVEX;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Enums;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNLocalUnitNode : VNUnitNode {

        #region Construction
        public VNLocalUnitNode() {
        }
        #endregion

        #region VNNodeBase Overrides
        /// <summary>
        /// Registers a single "Unit" view, VNLocalUnitView, which hosts a UnitDataContainer.
        /// </summary>
        public override void AddViews() {
            AddView("Unit", typeof(VNLocalUnitView), typeof(UnitDataContainer));
        }

        public override bool SupportsAlias {
            get {
                if (Data == null)
                    throw new Exception("Data not set");
                // The alias lives on the unit's first parent. Aliasing is offered only when that
                // parent exists and allows setting an alias. A primary entity that is not a unit
                // throws.
                IUnit u = PrimaryEntity as IUnit;
                if (u == null) throw new Exception("leftmost entity is not a unit");
                return u.Parents.Count > 0 && u.Parents[0] != null && u.Parents[0].CanSetAlias;
            }
        }

        public override string Alias {
            get {
                if (Data == null)
                    throw new Exception("Data not set");
                IUnit u = PrimaryEntity as IUnit;
                if (u == null) throw new Exception("leftmost entity is not a unit");
                // With no parents, or a null first parent, the alias reads as "". The setter
                // throws "missing parent" in the same case.
                if (u.Parents.Count > 0 && u.Parents[0] != null)
                    return u.Parents[0].Alias;
                return "";
            }
            set {
                if (Data == null)
                    throw new Exception("Data not set");
                IUnit u = PrimaryEntity as IUnit;
                if (u == null) throw new Exception("leftmost entity is not a unit");
                if (u.Parents.Count == 0 || u.Parents[0] == null)
                    throw new Exception("missing parent");
                u.Parents[0].Alias = value;
            }
        }

        public override string LocalText {
            get {
                string text = null;
                IUnit u = PrimaryEntity as IUnit;
                if (u != null) {
                    text = PrimaryEntity.ModelName;
                    int baseCode = u.BaseCodeNumber();
                    // The discovery address is appended only for the N10D10 and A100G base codes,
                    // giving "<model> at <address>". A primary entity that is not a unit gives
                    // null.
                    if (baseCode == (int)UnitBaseCodeTypes.N10D10 || baseCode == (int)UnitBaseCodeTypes.A100G) {
                        text = string.Format("{0} at {1}", text, u.DiscoveryAddress());
                    }
                }
                return text;

            }

        }

        /// <summary>
        /// Returns 0 without a parent, 1 when the parent's last URI sets the encrypted flag, and 2
        /// when it sets both the encrypted and pass-only flags.
        /// </summary>
        public override int SecurityMode {
            get {
                if (PrimaryEntity.Parents == null ||
                    PrimaryEntity.Parents.Count <= 0)
                    return 0;
                var ports = PrimaryEntity.Parents[0].Uris;
                string uri = "";

                // Only the last URI of the first parent is kept. With no URIs, the text stays
                // empty and the mode is 0.
                foreach (string uri_ in ports)
                {
                    uri = uri_;
                }
                if (uri.Contains("secure")) {
                    var index = uri.IndexOf("secure");
                    var secureString = uri.Substring(index);
                    // The flags sit at fixed offsets from the start of "secure": "secure:1:1" has
                    // "1" at offsets 7 and 9, giving mode 2, while "secure:1:0" gives 1. Fewer
                    // than ten characters from "secure" onward make Substring throw.
                    bool encrypted = secureString.Substring(7, 1) == "1";
                    bool passOnly = secureString.Substring(9, 1) == "1";
                    // The pass-only flag counts only when the encrypted flag is set, so
                    // "secure:0:1" gives mode 0.
                    if (encrypted) {
                        if (passOnly)
                            return 2;
                        else
                            return 1;
                    }

                }
                    return 0;
                
            }
        }

        public override string NodeText {
            get {
                if (Data == null)
                    throw new Exception("Data not set");
                // The caption is the part after the last slash of the parent node's leftmost
                // entity name, so "4/2" gives "2". With no parent or no entity, the caption is "".
                // Missing data throws.
                if (Data.Parent != null) {
                    IPhysicalEntity e = Data.Parent.LeftMost();
                    if (e != null)
                        return LocalHelper.AfterSlash(e.Name);
                }
                return "";
            }
        }

        public override bool SupportsLeftUnitWindow {
            get {
                return Data != null && Data.Left != null;
            }
        }

        public override VALREVEX.TreeNodeTypes TreeNodeType {
            get {
                return VALREVEX.TreeNodeTypes.LocalUnit;
            }
        }

        /// <summary>
        /// Marks the form for the left side, hands it this node's data, then activates it. A null
        /// form or missing data leaves the form untouched.
        /// </summary>
        public override void OnOpenLeftUnitWindow(UnitControlForm control) {
            if (control == null) return;
            if (Data == null) return;
            control.SelectedRightSide = false;
            control.TreeNode = Data;
            control.Activate();
        }

        public override bool SupportsSaveUCF {
            get {
                return false;
            }
        }

        /// <summary>
        /// Returns true only for a left unit with base code N10D10, display option 11 and firmware
        /// step 2 whose port reports CSSU mode. loggedIn becomes true only when the port message
        /// contains "Authentication: accepted."; otherwise it keeps the caller's value.
        /// </summary>
        public override bool SupportsLogin(IServer H7System, ref bool loggedIn) {
            if (Data != null && Data.Left != null)
            {
                IUnit u = Data.Left as IUnit;
                if (u != null && u.BaseCodeNumber() == (int)UnitBaseCodeTypes.N10D10 && u.DisplayOption() == 11 && u.FirmwareStep() == 2)
                {
                    IPhysicalEntity pp = Data.Parent.LeftMost();
                    // The port number is the text before the first slash of the parent entity's
                    // name, so "4/2" selects Ports[4]. A first part that is not an unsigned number
                    // makes uint.Parse throw.
                    string[] SplitSlashPort = pp.Name.Split(new char[] { '/' });
                    uint row = uint.Parse(SplitSlashPort[0]);
                    IPort P = H7System.Ports[row];

                    string port_name = "";
                    bool CSSUsrp = false;
                    bool encrypt = false;
                    bool server = false;
                    DateTime expire = new DateTime();
                    string message = "";
                    CSSULoginProgress progress1 = new CSSULoginProgress();

                    // GetCSSUUnitMode fills CSSUsrp, and the port properties are read only when it
                    // comes back true.
                    P.GetCSSUUnitMode(ref CSSUsrp);
                    if (CSSUsrp == true)
                    {
                        P.GetCSSUPortProperties(ref port_name, ref encrypt, ref server, ref CSSUsrp, ref expire, ref message, ref progress1);
                        if (message.Contains("Authentication: accepted."))
                        {
                            loggedIn = true;
                        }
                        return true;
                    }
                    else
                    {
                        return false;
                    }
                }
            }
            return false;
        }
        /// <summary>
        /// Sends a logout to the unit's port once SupportsLogin confirms a CSSU-mode unit. The
        /// logout is sent whatever login state SupportsLogin reports.
        /// </summary>
        public override void OnLogout(IServer H7System, int sessionID, string name) {
            bool loggedIn = false;
            
            if ((Data == null))
            {
                return;
            }
            else if ((Data.Left == null))
            {
                return;
            }
            if (!SupportsLogin(H7System, ref loggedIn))
            {
                return;
            }
            
            // This cast is reached only after SupportsLogin has returned true, and that requires
            // the left entity to be an IUnit.
            IUnit u = (IUnit)Data.Left;
            if ((u != null)
            && (u.BaseCodeNumber() == (int)UnitBaseCodeTypes.N10D10
            && (u.DisplayOption() == 11
            && (u.FirmwareStep() == 2)
            ))
            )
            {
                IPhysicalEntity pp = Data.Parent.LeftMost();
                string[] SplitSlashPort = pp.Name.Split(new char[] { '/' });
                uint row = uint.Parse(SplitSlashPort[0]);
                IPort P = H7System.Ports[row];
                P.SendLogout();
            }
        }

        /// <summary>
        /// Fills in the CSSU login dialog for a port reported in CSSU mode and shows it modally,
        /// but only for a positive session ID.
        /// </summary>
        public override void OnLogin(IServer H7System, int SessionID, string Name, CSSULoginDlg cssuLoginDlg)
        {
            bool loggedIn = false;
            if ((Data == null)) {
                return;
            } else if ((Data.Left == null)) {
                return;
            }
            if (!this.SupportsLogin(H7System, ref loggedIn)) {
                return;
            }
            if ((SessionID <= 0)) {
                return;
            }
            
            IUnit u = Data.Left as IUnit;
            if ((u != null) 
            && (u.BaseCodeNumber() == (int)UnitBaseCodeTypes.N10D10 
            && (u.DisplayOption() == 11 
            && (u.FirmwareStep() == 2)))) {
                IPhysicalEntity pp = Data.Parent.LeftMost();
                string[] splitSlashPort = pp.Name.Split(new char[] { '/' });
                uint row = uint.Parse(splitSlashPort[0]);
                IPort P = H7System.Ports[row];

                cssuLoginDlg.CSSUPort = P;
                bool encrypted = false;
                bool server = false;
                bool cssuSrp = false;
                DateTime expire = new DateTime();
                string message = "";
                CSSULoginProgress progress = new CSSULoginProgress();
                // The domain is copied into the dialog before GetCSSUPortProperties can overwrite
                // the local name, so the dialog keeps "CSSU @ " plus the unit address. The
                // password starts empty.
                string oldSessionName = "CSSU @ " + u.Address;
                cssuLoginDlg.CSSUDomain = oldSessionName;
                cssuLoginDlg.CSSUPassword = "";
                P.GetCSSUPortProperties(ref oldSessionName, ref encrypted, ref server, ref cssuSrp, ref expire, ref message, ref progress);
                // RADIUS is chosen only when the port is in CSSU mode with server set and its
                // message does not report that no RADIUS servers are available. Every other case
                // gives LOCAL.
                if ((cssuSrp == true && server != false))
                {
                    if(message.Contains("No RADIUS servers available."))
                    {
                        cssuLoginDlg.CSSUAuthenticationSource = "LOCAL";
                    }
                    else {
                        cssuLoginDlg.CSSUAuthenticationSource = "RADIUS";
                    }
                }
                else
                {
                    cssuLoginDlg.CSSUAuthenticationSource = "LOCAL";
                }
                String msg = "";
                // The port message is shown only when it is non-empty, is not exactly
                // "Authentication: accepted.", and the port is in CSSU mode or its progress is
                // LoggedIn. Every other case clears the message box.
                if ((!cssuSrp && progress != VALREVEX.Service.Enums.CSSULoginProgress.LoggedIn))
                {
                    msg = "";
                }

                else if (message.Equals("Authentication: accepted."))
                {
                    msg = "";
                }
                else if (message.Length > 0)
                {
                    msg = message;
                }
                else
                {
                    msg = "";
                }
                cssuLoginDlg.SessionMessageBox.Text = msg;
                // Blocks until the user closes the dialog.
                cssuLoginDlg.ShowDialog();
            }
        }

        /// <summary>
        /// Builds the caption in steps. For example, node text "2", alias "North", mode "Remote",
        /// path "P" and no alternate text give "North (2) [Remote] [P] - &lt;model&gt; at
        /// &lt;address&gt;". The mode is skipped when the caption is blank, but path and alternate
        /// text are appended even then.
        /// </summary>
        public override string WindowCaption(bool side) {
            string caption = NodeText;
            string alias = Alias;
            if (!string.IsNullOrWhiteSpace(alias)) {
                if (string.IsNullOrWhiteSpace(caption))
                    caption = alias;
                else
                    caption = string.Format("{0} ({1})", alias, caption);
            }

            string mode = ModeText;
            if (!string.IsNullOrWhiteSpace(mode) && !string.IsNullOrWhiteSpace(caption))
                caption = string.Format("{0} [{1}]", caption, mode);

            string path = ShortPathElements;
            if (!string.IsNullOrWhiteSpace(path)) {
                caption = string.Format("{0} [{1}]", caption, path);
            }

            string alternate = AlternateNodeText;
            if (!string.IsNullOrWhiteSpace(alternate)) {
                caption = string.Format("{0} [{1}]", caption, alternate);
            }

            IUnit unit = PrimaryEntity as IUnit;
            if (unit != null) {
                caption = string.Format("{0} - {1} at {2}", caption, unit.ModelName, unit.DiscoveryAddress());
            }

            return caption;
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon {
            get {
                // The icon comes from the Unit table, indexed by the primary entity's alarm
                // status.
                return IconTables.Unit[(int)PrimaryEntity.OperationalAlarmStatus()];
            }
        }

        #endregion
    }
}
