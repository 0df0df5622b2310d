/*
 * An abstract base for the snap-in's MMC scope nodes, built on ScopeNode. Subclasses declare which
 * console actions they allow and carry them out. Each capability is a Supports flag, mostly paired
 * with an On handler or the Alias property, so a caller can check the flag before acting.
 * UpdateMMC registers a node's form views through the subclass's AddViews, which adds them with
 * AddView. Data holds the service's tree node record for the node.
 */
using System;
using System.Windows.Forms;
using VALREVEX;
using VALREVEX.Service.Data;

namespace Microsoft.ManagementConsole.VistaNET
{
    public abstract class VNNode : Microsoft.ManagementConsole.ScopeNode
    {
        /// <summary>
        /// hideExpandIcon goes unchanged to ScopeNode; the constructor does nothing else.
        /// </summary>
        public VNNode(bool hideExpandIcon)
            : base(hideExpandIcon)
        {
            
        }

        /// <summary>
        /// This function will update the MMC snap-in
        /// </summary>
        public void UpdateMMC()
        {
            // A new node registers its views with the console once; the tree shows the node as
            // soon as it is in its parent's Nodes.
            if (ViewDescriptions.Count == 0)
                AddViews();
        }

        /// <summary>
        /// Wraps ControlType, the WinForms control hosted by the form view, in a
        /// FormViewDescription and appends it. Calling it twice with the same arguments registers
        /// two views.
        /// </summary>
        public void AddView(string DisplayName, Type ViewType, Type ControlType)
        {
            ViewDescriptions.Add(new FormViewDescription(ControlType) { DisplayName = DisplayName, ViewType = ViewType });
        }

        /// <summary>
        /// UpdateMMC runs this only while ViewDescriptions is empty, so an implementation that adds
        /// no view is run again on every later UpdateMMC call.
        /// </summary>
        public abstract void AddViews();

        public abstract bool SupportsAlias
        {
            get;
        }

        public abstract string Alias
        {
            get;
            set;
        }

        public abstract bool SupportsRefreshTree
        {
            get;
        }

        public abstract bool SupportsErase
        {
            get;
        }

        public abstract bool SupportsRediscover
        {
            get;
        }

        public abstract bool SupportsLeftUnitWindow
        {
            get;
        }

        public abstract void OnOpenLeftUnitWindow(UnitControlForm control);

        public abstract bool SupportsRightUnitWindow
        {
            get;
        }

        public abstract void OnOpenRightUnitWindow(UnitControlForm control);

        public abstract bool SupportsResetSU
        {
            get;
        }

        public abstract bool SupportsSaveUCF
        {
            get;
        }

        public abstract void OnSaveUCF(UnitControlForm UnitControlForm, TreeNode SelectedNode, String Name);

        public abstract void OnResetSU(int SessionID, String Message, String Caption);

        public abstract bool SupportsSetMaxHops
        {
            get;
        }

        public abstract void OnSetMaxHops(IServer system, int SessionID, int value);

        public abstract bool SupportsLogin(IServer H7System, ref bool loggedIn); //True if logged in

        public abstract void OnLogin(IServer H7System, int SessionID, String Name, CSSULoginDlg cssuLoginDlg);

        public abstract void OnLogout(IServer H7System, int SessionID, String Name);

        public abstract bool SupportsClearYellow
        {
            get;
        }

        public abstract bool SupportsClearErrors
        {
            get;
        }

        public abstract void OnClearYellow(IServer system, int SessionID);

        public abstract String WindowCaption(bool side);

        public abstract void UpdateIcon();

        public abstract void UpdateText();

        //Custom event
        public event OnTreeRefreshHandler OnTreeRefresh;

        public abstract TreeNodeTypes TreeNodeType{get;}

        //The Data
        public VALREVEX.Service.Structs.TreeNode Data
        {
            // This is an auto-property with no check, so Data stays null until something assigns
            // it.
            get;
            set;
        }
    }
}
