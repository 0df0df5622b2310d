using System;
using System.Drawing;

using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
	/// <summary>
	/// Every one-dimensional table has 7 entries and is indexed by the numeric value of the
	/// entity's operational alarm status. Index 0 is the unknown state and index 1 is the no-unit
	/// state, so any added status value needs an entry in every table.
	/// </summary>
	internal static class IconTables
	{
		public static TreeNodeImages[] Unit;
		public static TreeNodeImages[] Path;
		public static TreeNodeImages[] Node;
		public static TreeNodeImages[] Ring;
		public static TreeNodeImages[] Group;
		public static TreeNodeImages[] LocalTree;
		public static TreeNodeImages[] ModemTree;
		public static TreeNodeImages[] Network;
		/// <summary>
		/// This 7 by 7 table pairs two statuses, presumably the left and right entities, using the
		/// same ordering as the single tables. Its first row and column differ from the single
		/// tables at index 1, where they show Red2 instead of NoUnit.
		/// </summary>
		public static TreeNodeImages[,] Double;

		static IconTables()
		{
			Unit = new[]
				{
					TreeNodeImages.GreenQuestion,
					TreeNodeImages.NoUnit,
					TreeNodeImages.Red,
					TreeNodeImages.Yellow,
					TreeNodeImages.Yellow,
					TreeNodeImages.RedBlue,
					TreeNodeImages.Black,
				};

			Path = new[]
				{
					TreeNodeImages.GreenQuestion,
					TreeNodeImages.NoUnit,
					TreeNodeImages.Gray,
					TreeNodeImages.Gray,
					TreeNodeImages.Gray,
					TreeNodeImages.Gray,
					TreeNodeImages.Gray,
				};

			Node = new[]
				{
					TreeNodeImages.GreenQuestion,
					TreeNodeImages.NoUnit,
					TreeNodeImages.Circle,
					TreeNodeImages.YellowCircle,
					TreeNodeImages.OrangeCircle,
					TreeNodeImages.GrayCircle,
					TreeNodeImages.BlackCircle,
				};

			Ring = new[]
				{
					TreeNodeImages.GreenQuestion,
					TreeNodeImages.NoUnit,
					TreeNodeImages.RingRedRedLine,
					TreeNodeImages.YellowRedLine,
					TreeNodeImages.OrangeRedLine,
					TreeNodeImages.GrayRedLine,
					TreeNodeImages.BlackRedLine,
				};

			Group = new[]
				{
					TreeNodeImages.GreenQuestion,
					TreeNodeImages.NoUnit,
					TreeNodeImages.RedBlueRedBlueLine,
					TreeNodeImages.YellowBlueLine,
					TreeNodeImages.YellowBlueLine,
					TreeNodeImages.BlueVert,
					TreeNodeImages.BlackRedBlueLine,
				};

			LocalTree = new[]
				{
					TreeNodeImages.GreenQuestion,
					TreeNodeImages.NoUnit,
					TreeNodeImages.GreenCircle,
					TreeNodeImages.GreenCircle,
					TreeNodeImages.GreenCircle,
					TreeNodeImages.GreenCircle,
					TreeNodeImages.GreenCircle,
				};

			ModemTree = new[]
				{
					TreeNodeImages.GreenQuestion,
					TreeNodeImages.NoUnit,
					TreeNodeImages.Silver,
					TreeNodeImages.Silver,
					TreeNodeImages.Silver,
					TreeNodeImages.Silver,
					TreeNodeImages.Silver,
				};

			Network = new[]
				{
					TreeNodeImages.GreenQuestion,
					TreeNodeImages.NoUnit,
					TreeNodeImages.Network,
					TreeNodeImages.NetworkYellow,
					TreeNodeImages.NetworkYellow,
					TreeNodeImages.RedBlueBigX,
					TreeNodeImages.Network,
				};

			Double = new TreeNodeImages[,]
				{
					{ TreeNodeImages.GreenQuestion, TreeNodeImages.Red2, TreeNodeImages.Red2, TreeNodeImages.Yellow2, TreeNodeImages.Yellow2, TreeNodeImages.RedGraySunderlands, TreeNodeImages.RedBlack },
					{ TreeNodeImages.Red2, TreeNodeImages.Red2, TreeNodeImages.Red2, TreeNodeImages.Yellow2, TreeNodeImages.Yellow2, TreeNodeImages.RedGraySunderlands, TreeNodeImages.RedBlack },
					{ TreeNodeImages.Red2, TreeNodeImages.Red2, TreeNodeImages.RedYellow, TreeNodeImages.Yellow2, TreeNodeImages.Yellow2, TreeNodeImages.RedGraySunderlands, TreeNodeImages.RedBlack },
					{ TreeNodeImages.Red3, TreeNodeImages.Red3, TreeNodeImages.Red3, TreeNodeImages.Orange, TreeNodeImages.Orange, TreeNodeImages.OrangeBlack, TreeNodeImages.YellowBlack },
					{ TreeNodeImages.Red3, TreeNodeImages.Red3, TreeNodeImages.Red3, TreeNodeImages.Orange, TreeNodeImages.Orange, TreeNodeImages.OrangeBlack, TreeNodeImages.YellowBlack },
					{ TreeNodeImages.GraySunderlandsRed3, TreeNodeImages.GraySunderlandsRed3, TreeNodeImages.GraySunderlandsRed3, TreeNodeImages.GraySunderlandsBlack, TreeNodeImages.GraySunderlandsBlack, TreeNodeImages.GraySunderlands, TreeNodeImages.GrayBlack },
					{ TreeNodeImages.Black3, TreeNodeImages.Black3, TreeNodeImages.Black3, TreeNodeImages.BlackYellow, TreeNodeImages.BlackYellow, TreeNodeImages.BlackGraySunderlands, TreeNodeImages.Black2 },
				};
		}
	}

	/// <summary>
	/// A base implementation of <see cref="VNNode" />. Recommend inheriting from <see cref="VNNodeBase" /> when possible.
	/// </summary>
	public abstract class VNNodeBase : VNNode
	{
		/// <summary>
		/// Initializes a new instance of the Microsoft.ManagementConsole.VistaNET.VNNodeBase class.
		/// </summary>
		/// <param name="hideExpandIcon">hide expansion indicator node if node has no child nodes.</param>
		public VNNodeBase(bool hideExpandIcon) : base(hideExpandIcon) { }

		/// <summary>
		/// Adds our non-animated views to the node.
		/// </summary>
		/// <remarks>
		/// By default, these views will only be used when a timed control form cannot be created
		/// </remarks>
		public override void AddViews()
		{
			AddView("Empty View", typeof(VNView), null);
		}

		/// <summary>
		/// Gets text for caption on side windows.
		/// </summary>
		/// <param name="side">The side window (right side window if true)</param>
		/// <returns>text for caption</returns>
		public override string WindowCaption(bool side)
		{
			return base.Text;
		}

		#region SupportData

		// unit features
		/// <summary>
		/// Gets a value indicating whether to support refreshing the tree
		/// </summary>
		public override bool SupportsRefreshTree { get { return false; } }
		/// <summary>
		/// Gets a value indicating whether to support opening unit control dialogs for the local unit
		/// </summary>
		public override bool SupportsLeftUnitWindow { get { return false; } }
		/// <summary>
		/// Gets a value indicating whether to support opening unit control dialogs for a remote unit
		/// </summary>
		public override bool SupportsRightUnitWindow { get { return false; } }
		/// <summary>
		/// Gets a value indicating whether to support saving the UCF
		/// </summary>
		public override bool SupportsSaveUCF { get { return false; } }
		/// <summary>
		/// Gets a value indicating whether to support resetting the Stand
		/// </summary>
		public override bool SupportsResetSU { get { return false; } }
		/// <summary>
		/// Gets a value indicating whether to support setting the maximum hop limit
		/// </summary>
		public override bool SupportsSetMaxHops { get { return false; } }
		/// <summary>
		/// Gets if we support erasing errors.
		/// </summary>
		public override bool SupportsClearErrors { get { return false; } }
		/// <summary>
		/// Called when set hops command is confirmed
		/// </summary>
		/// <param name="system">the instance of the local stand</param>
		/// <param name="SessionID">session ID of calling thread</param>
		/// <param name="value">value to be set in the MIB</param>
		public override void OnSetMaxHops(VALREVEX.Service.Data.IServer system, int SessionID, int value)
		{
			foreach (VNNode node in Nodes)
				node.OnSetMaxHops(system, SessionID, value);
		}

		// unit login options
		/// <summary>
		/// Gets a value indicating whether to support login dialogs for this node
		/// </summary>
		/// <param name="H7System">the instance of the local stand</param>
		/// <param name="loggedIn">a boolean to set logged in state to if the node doesn't support login</param>
		public override bool SupportsLogin(VALREVEX.Service.Data.IServer H7System, ref bool loggedIn) { return false; }
		/// <summary>
		/// Gets a value indicating who this node supports clearing yellow alarms
		/// </summary>
		public override bool SupportsClearYellow
		{
			get
			{
				if (Data == null)
					return false;

				IPhysicalEntity leftData = Data.LeftMost();
				if (leftData == null)
					return false;

				// Yellow alarm status is a bit flag, so it is tested with a mask and may be
				// combined with other alarm bits. The state must be up or greater in enum order.
				if (leftData.OperationalState >= EntityOperState.up && leftData.AlarmStatus != null && leftData.AlarmStatus.GetValueOrDefault() != EntityAlarmStatus.invalidAlarmStatus && (leftData.AlarmStatus & EntityAlarmStatus.yellow) != 0)
					return true;

				return false;
			}
		}
		/// <summary>
		/// Called when Clear Yellow alarm request is confirmed
		/// </summary>
		/// <param name="system">The instance of the local stand</param>
		/// <param name="SessionID">The session ID of the calling thread</param>
		public override void OnClearYellow(VALREVEX.Service.Data.IServer system, int SessionID)
		{
			foreach (VNNode node in Nodes)
				node.OnClearYellow(system, SessionID);
		}

		/// <summary>
		/// Opens the local unit's window; nodes without one (SupportsLeftUnitWindow false) do nothing.
		/// </summary>
		public override void OnOpenLeftUnitWindow(VALREVEX.UnitControlForm control) { }
		/// <summary>
		/// Opens the remote unit's window; nodes without one (SupportsRightUnitWindow false) do nothing.
		/// </summary>
		public override void OnOpenRightUnitWindow(VALREVEX.UnitControlForm control) { }
		/// <summary>
		/// Saves the UCF tree; nodes that do not save (SupportsSaveUCF false) do nothing.
		/// </summary>
		public override void OnSaveUCF(VALREVEX.UnitControlForm UnitControlForm, System.Windows.Forms.TreeNode SelectedNode, string Name) { }
		/// <summary>
		/// Resets the service unit; nodes without one (SupportsResetSU false) do nothing.
		/// </summary>
		public override void OnResetSU(int SessionID, string Message, string Caption) { }
		/// <summary>
		/// Logs in to a secure unit; nodes without login (SupportsLogin false) do nothing.
		/// </summary>
		public override void OnLogin(VALREVEX.Service.Data.IServer H7System, int SessionID, string Name, VALREVEX.CSSULoginDlg cssuLoginDlg) { }
		/// <summary>
		/// Logs out of a secure unit; nodes without login (SupportsLogin false) do nothing.
		/// </summary>
		public override void OnLogout(VALREVEX.Service.Data.IServer H7System, int SessionID, string Name) { }

		// editable properties
		/// <summary>
		/// Gets a value indicating whether this node supports user aliases
		/// </summary>
		public override bool SupportsAlias { get { return Data != null && Data.LeftMost() != null && Data.LeftMost().CanSetAlias; } }
		/// <summary>
		/// Gets an alias to be displayed for the node. May be null to display the default name.
		/// </summary>
		public override string Alias { get { return Data == null ? null : Data.Alias(); } set { if (Data != null) Data.SetAlias(value); } }
		
		/// <summary>
		/// Gets a value indicating whether the node supports erasing and rediscovery
		/// </summary>
		public override bool SupportsRediscover { get { return SupportsErase && ImageIndex != (int)TreeNodeImages.GreenQuestion; } }
		/// <summary>
		/// Gets a value indicating whether the node supports erasing
		/// </summary>
		public override bool SupportsErase { get { return false; } }
		#endregion

		#region TreeNode Overrides
		/// <summary>
		/// Sets <see cref="NodeBase.Text"/> to <see cref="NodeText"/>.
		/// </summary>
		public override void UpdateText()
		{
			// The text is composed as alias (name) [mode] [path elements] [alternate] - local.
			// Mode is appended only when some text exists. For example, alias "A", name "N" and
			// mode "M" give "A (N) [M]".
			string text = NodeText;
			try
			{
				string alias = Alias;
				if (!string.IsNullOrWhiteSpace(alias))
				{
					if (string.IsNullOrWhiteSpace(text))
						text = alias;
					else
						text = string.Format("{0} ({1})", alias, text);
				}

				string mode = ModeText;
				if (!string.IsNullOrWhiteSpace(mode))
				{
					if (!string.IsNullOrWhiteSpace(text))
						text = string.Format("{0} [{1}]", text, mode);
				}

				string elements = ShortPathElements;
				if (!string.IsNullOrWhiteSpace(elements))
					text = string.Format("{0} [{1}]", text, elements);

				string altText = AlternateNodeText;
				if (!string.IsNullOrWhiteSpace(altText))
					text = string.Format("{0} [{1}]", text, altText);

				string local = LocalText;
				if (!string.IsNullOrWhiteSpace(local))
					text = string.Format("{0} - {1}", text, local);
			} catch { text += " ...";  }
			Text = text;
			
			UpdateColors();
		}

		private void UpdateColors()
		{
			// Level0 nodes get a yellow background. Security mode 1 colours the text red, mode 2
			// colours it blue, and otherwise the text is black on Level0 nodes and the default
			// colour elsewhere.
			Color back = Level0 ? Color.Yellow : Color.Empty;
			Color fore;
			switch (SecurityMode)
			{
				case 1:
					{ fore = Color.Red; break; }
				case 2:
					{ fore = Color.Blue; break; }
				default:
					{ fore = Level0 ? Color.Black : Color.Empty; break; }
			}

			// Colours are assigned only when they change, which avoids needless repainting of the
			// tree node.
			if (BackColor != back) BackColor = back;
			if (ForeColor != fore) ForeColor = fore;
		}

		/// <summary>
		/// Sets <see cref="System.Windows.Forms.TreeNode.ImageIndex"/> and <see cref="System.Windows.Forms.TreeNode.SelectedImageIndex"/> to <see cref="NodeIcon" /> entry.
		/// </summary>
		public override void UpdateIcon()
		{
			int icon = (int)NodeIcon;
			// The same icon is used for both the normal and selected images so the icon does not
			// change when the node is selected.
			if (ImageIndex != icon)
			{
				ImageIndex = icon;
				SelectedImageIndex = icon;
			}
		}
		#endregion

		#region Abstract Properties
		/// <summary>
		/// Gets the index of image to display for this node.
		/// </summary>
		public abstract TreeNodeImages NodeIcon { get; }
		/// <summary>
		/// Gets the text to be displayed for this node.
		/// </summary>
		public abstract string NodeText { get; }
		#endregion

		#region Virtual Properties
		/// <summary>
		/// Gets a string to be appended to the name of the node with an 'open bracket' - 'space' - 'string' - 'space' - 'closed bracket'. The specific requirements for content are defined by client node implementation.
		/// </summary>
		public virtual string ShortPathElements { get { return null; } }
		/// <summary>
		/// Gets a string to be appended to the name of the node with an 'open bracket' - 'space' - 'string' - 'space' - 'closed bracket'. The specific requirements for content are defined by client node implementation.
		/// </summary>
		public virtual string AlternateNodeText { get { return null; } }
		/// <summary>
		/// Gets a string to be appended to the name of the node in square brackets. Used to display node mode.
		/// </summary>
		public virtual string ModeText { get { return null; } }
		/// <summary>
		/// Gets a string to be appended to the name of the node with a 'dash' - 'space' - 'string'. The specific requirements for content are defined by client node implementation.
		/// </summary>
		public virtual string LocalText { get { return null; } }
		/// <summary>
		/// Gets a value indicating whether the node has sensitive security settings applied to it.
		/// </summary>
		public virtual bool Level0 { get { return false; } }
		/// <summary>
		/// Gets an indicator of the Craft login access to the node
		/// </summary>
		/// <remarks>
		/// 0 = user and expert can access node; 1 = expert only can access node; 2 = no access
		/// </remarks>
		public virtual int SecurityMode { get { return 0; } }
		#endregion

		#region Class Methods
		/// <summary>
		/// This returns the leftmost entity of Data, or null when Data or that entity is missing.
		/// Callers that dereference it directly throw on a node without data.
		/// </summary>
		protected IPhysicalEntity PrimaryEntity
		{
			get
			{
				if (Data == null)
					return null;

				IPhysicalEntity ipe = Data.LeftMost();
				if (ipe == null)
					return null;

				return ipe;
			}
		}
		#endregion
	}

	/// <summary>
	/// VALREVEX.Service.Enums.vnEntPhysicalTypes.Root specific node data
	/// </summary>
	public class VNRootNode : VNNodeBase
	{
		private VALREVEX.ErrorWithCommentHandler onError;

		/// <summary>
		/// Called when an error has been caught, for logging purposes
		/// </summary>
		public event VALREVEX.ErrorWithCommentHandler OnError
		{
			// Handlers are combined in a lock-free compare-and-swap loop, retrying until no other
			// thread has replaced the delegate in between.
			add
			{
				VALREVEX.ErrorWithCommentHandler initialHandler, newHandler;
				do
				{
					initialHandler = onError;
					newHandler = (VALREVEX.ErrorWithCommentHandler)Delegate.Combine(initialHandler, value);
				} while (System.Threading.Interlocked.CompareExchange(ref onError, newHandler, initialHandler) != initialHandler);
			}
			remove
			{
				VALREVEX.ErrorWithCommentHandler initialHandler, newHandler;
				do
				{
					initialHandler = onError;
					newHandler = (VALREVEX.ErrorWithCommentHandler)Delegate.Remove(initialHandler, value);
				} while (System.Threading.Interlocked.CompareExchange(ref onError, newHandler, initialHandler) != initialHandler);
			}
		}
		/// <summary>
		/// Initializes a new instance of the Microsoft.ManagementConsole.VistaNET.VNRootNode class.
		/// </summary>
		public VNRootNode()
			: base(true)
		{ }

		/// <summary>
		/// Cleans up resource allocated on this instance of the <see cref="VNRootNode"/> class.
		/// </summary>
		~VNRootNode()
		{
		}

		/// <summary>
		/// Displays the error message and exception caught.
		/// </summary>
		/// <param name="ex">The exception caught.</param>
		/// <param name="message">The message to be displayed.</param>
		public void ShowError(Exception ex, string message)
		{
			// The field is read twice, so a handler removed between the check and the call on
			// another thread can leave a null to invoke.
			if (onError != null)
				onError(ex, message);
		}
		
		#region SupportData
		/// <summary>
		/// Gets a value indicating if we can refresh the tree of the root
		/// </summary>
		public override bool SupportsRefreshTree { get { return true; } }
		#endregion

		#region OverrideMMCAttributes
		/// <summary>
		/// Gets the index of image to display for this node. (Alarm status specific).
		/// </summary>
		public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon
		{
			// The operational alarm status is used directly as an index into the 7-entry Network
			// table.
			get { return IconTables.Network[(int)PrimaryEntity.OperationalAlarmStatus()]; }
		}
		/// <summary>
		/// Gets the text to be displayed for this node. (Name specific).
		/// </summary>
		public override string NodeText
		{
			get { return PrimaryEntity.Name; }
		}
		#endregion

		#region Metadata
		/// <summary>
		/// Gets the index of image to display in Design time tool strip.
		/// </summary>
		public override VALREVEX.TreeNodeTypes TreeNodeType { get { return VALREVEX.TreeNodeTypes.networkType; } }
		#endregion

		#region Unit Control Windows

        /// <summary>
        /// Passes the save request on to the children of each node of this network
        /// that supports saving, using a sub-path named after the node.
        /// </summary>
        /// <param name="UnitControlForm">Unit Control Form</param>
        /// <param name="CurrentNode">the root of the subtree to save</param>
        /// <param name="path">the existing path to given by the file save dialog</param>
        public override void OnSaveUCF(VALREVEX.UnitControlForm UnitControlForm, System.Windows.Forms.TreeNode CurrentNode, string path)
        {
            foreach (VNNode child in Nodes)
            {
                switch (child.TreeNodeType)
                {
                    case VALREVEX.TreeNodeTypes.nodeType:
                        // If it exists then maintenance and discovery complete
                        VALREVEX.Service.Data.IPhysicalEntity ipeNode = child.Data.LeftMost();
                        
                        if (ipeNode.OperationalState == VALREVEX.Service.Enums.EntityOperState.up)
                        {
                            // Each node's units are saved under a sub-path named after the node's
                            // displayed text.
                            string nodePath = path + "\\" + child.Text;
                            foreach (VNNode grandChild in child.Nodes)
                            { 
                                if(grandChild.SupportsSaveUCF)
                                    grandChild.OnSaveUCF(UnitControlForm, CurrentNode, nodePath);
                            }
                        }
                        break;
                    case VALREVEX.TreeNodeTypes.ringType:
                        break;
                }
            }
        }
		#endregion
	}
}
