/*
 * Runs a multi-tab debugging window that browses the control trees of all open forms, shows debug
 * text from the unit control in view, and sorts stack-traced debug messages into per-category
 * logs. It also draws the physical network, offsets the current date, fakes a licence count,
 * snapshots service XML and colours each snapshot against the one before it, and creates monitor
 * objects. AddDebugMessage only enqueues, and timerDebugProcess_Tick drains that queue on the UI
 * thread. Handlers set the dp_refreshEntryList and dp_refreshColumns flags, and the next tick acts
 * on them. Closing sets m_IsClosing, stops every timer and disposes the monitors.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using VALREVEX.Service;
using VALREVEX.Service.Extensions;
using GUIDebug;
using System.Collections.Concurrent;
using System.Text.RegularExpressions;
using System.Xml.Serialization;
using System.Xml.Linq;

namespace VALREVEX.VALREVEXDebug
{
	// "VALREVEX." below is this product's root namespace, not the controls library's VALREVEX.VALREVEX.
	using VALREVEX = global::VALREVEX;

	[System.Diagnostics.CodeAnalysis.SuppressMessage("Style", "IDE1006:Naming Styles")]
	public sealed partial class GUIDebugForm : Form, IGUIDebugForm
	{
		/// <summary>
		/// One logged debug message: its text, its time, its captured stack, and the group index
		/// that DebugProcess.AddEntry later assigns.
		/// </summary>
		public class DebugProcEntry
		{
			public DateTime Time {get; set;}
			public int Group {get; set;}
			
			/// <summary>
			/// A backing field is used so that assigning Trace always recomputes BaseStackHash and
			/// EntryFrame together.
			/// </summary>
			private StackTrace _trace;
			public StackTrace Trace 
			{
				get { return _trace; }
				set 
				{ 
					_trace = value;
					CalculateEntryAndHash();
				}
			}

			public string Details {get; set;}

			/// <summary>
			/// Entries with equal BaseStackHash are treated as one event. With no trace it is 0.
			/// </summary>
			public int  BaseStackHash   {get; private set;}
			/// <summary>
			/// EntryFrame is the index of the first frame without a source file name. It is -1 when
			/// no such frame exists or there is no trace.
			/// </summary>
			public int  EntryFrame      {get; private set;}

			void CalculateEntryAndHash()
			{
				if (_trace == null)
				{
					BaseStackHash = 0;
					EntryFrame = -1;
					return;
				}

				var stackFrames = _trace.GetFrames().ToList();

				// Frame 0 is the innermost call. For example, if frames 0 to 3 carry file names
				// and frame 4 does not, EntryFrame is 4.
				this.EntryFrame = stackFrames.FindIndex(f => string.IsNullOrWhiteSpace(f.GetFileName()));
				// The string starts one frame before EntryFrame, at the last frame with a file
				// name, and runs to the outermost frame. Messages raised from different inner
				// lines under the same outer call path therefore hash alike. With EntryFrame 4,
				// Skip(3) keeps frames 3 and beyond. With EntryFrame 0, Skip(-1) keeps every
				// frame.
				var entryStr = this.EntryFrame < 0 ? "" : string.Concat(stackFrames.Skip(this.EntryFrame-1)
					.Select(f => 
					{
						var m = f.GetMethod();
						return String.Format("({0}:{1}:{2}:{3}:{4})", m.Name, string.Join(",", m.GetParameters().Select(p => 
								   p.ParameterType.Name)), f.GetFileName(), f.GetFileLineNumber(), f.GetFileColumnNumber());
					})
				);

				// When no unsourced frame exists, entryStr is empty, so all such entries hash the
				// string "stack" and fall into one hash. String hash codes are only comparable
				// within one process run.
				this.BaseStackHash = ("stack" + entryStr).GetHashCode();
			}

			/// <summary>
			/// Trace is assigned through the property so the hash is computed here. Group starts at
			/// 0 until AddEntry sets the real index.
			/// </summary>
			public DebugProcEntry(StackTrace _trace, string _data, DateTime _time)
			{
				this.Trace = _trace;
				this.Time = _time;
				this.Details = _data;
				this.Group = 0;
			}
		}

		/// <summary>
		/// XML form of one m_ServFormats entry. key is the dotted tree path of a service node, and
		/// formats lists property-name-to-format pairs. The list serializer in ServLoadFormats and
		/// ServSaveFormats supplies its own root name.
		/// </summary>
		[XmlRoot("ServFormatXmlList")]
		public class ServFormatItem
		{
			[XmlAttribute]
			public string key;
			[XmlRoot("SubItem")]
			public class SubItem
			{
				[XmlAttribute]
				public string key;
				[XmlAttribute]
				public ServFormatType format;
				/// <summary>
				/// XmlSerializer needs parameterless constructors on SubItem and ServFormatItem to
				/// rebuild them while loading.
				/// </summary>
				public SubItem() {}
				public SubItem(string _key, ServFormatType _format) { key = _key; format = _format; }
			}
			[XmlArray]
			public List<SubItem> formats = new List<SubItem>();
			public ServFormatItem() {}
			/// <summary>
			/// A null dictionary leaves formats as the empty list created by its initializer.
			/// </summary>
			public ServFormatItem(string _key, Dictionary<string, ServFormatType> _format)
			{
				this.key = _key;
				if (_format != null)
					this.formats = _format.Select(x => new SubItem(x.Key, x.Value)).ToList();
			}
		}
		/// <summary>
		/// One service snapshot: the raw text, the parsed tree (or an Error element when parsing
		/// failed), the time taken, and the capture used as the baseline for change colouring.
		/// </summary>
		private class ServiceCapture
		{
			public string XMLText;
			public XElement XMLTree;
			public DateTime Time;
			public ServiceCapture PreviousCapture;
		}

		/// <summary>
		/// Remembers which service tree nodes are expanded, keyed by node Text, so the state
		/// survives the Clear and rebuild in UpdateServiceTreeView. Siblings with the same text
		/// share one record.
		/// </summary>
		private class ServNodeView
		{
			public string Text;
			public List<ServNodeView> OpenNodes = new List<ServNodeView>();

			public ServNodeView() {}

			/// <summary>
			/// Only expanded children are recorded, recursively, so a new record holds exactly the
			/// open branches.
			/// </summary>
			public ServNodeView(TreeNode node)
			{
				Text = node.Text;
				foreach (TreeNode sub in node.Nodes)
				{
					if (sub.IsExpanded)
						OpenNodes.Add(new ServNodeView(sub));
				}
			}

			// remember which children are open, forget the closed ones
			public void UpdateChildren(TreeNode node)
			{
				// Leaf nodes are skipped because they have no expand state. Records for children
				// absent from the current tree are kept as they are.
				foreach (TreeNode sub in node.Nodes)
				{
					if (sub.Nodes.Count < 1)
						continue;

					var subText = sub.Text;
					if (sub.IsExpanded)
					{
						var known = OpenNodes.Find(v => v.Text == subText);
						if (known != null)
							known.UpdateChildren(sub);
						else
							OpenNodes.Add(new ServNodeView(sub));
					}
					else
						OpenNodes.RemoveAll(v => v.Text == subText);
				}
			}

			// open the node and restore the remembered state of its children
			public void ApplyToTree(TreeNode node)
			{
				// Children that have sub-nodes but no record are collapsed. Recorded ones are
				// expanded recursively.
				node.Expand();
				foreach (TreeNode sub in node.Nodes)
				{
					if (sub.Nodes.Count < 1)
						continue;

					var subText = sub.Text;
					var known = OpenNodes.Find(v => v.Text == subText);
					if (known == null)
						sub.Collapse();
					else
						known.ApplyToTree(sub);
				}
			}
		}

		/// <summary>
		/// XmlSerializer writes these members by name into the saved format file. Renaming a member
		/// makes older files fail to load, and ServLoadFormats then sets m_ServFormats to null.
		/// </summary>
		public enum ServFormatType
		{
			Default = 0,
			Hex = 1,
			TimeT = 2,
			SN = 3,
			Subpath = 4,
		}

		/// <summary>
		/// The form's constructor is private, so this factory is how callers obtain an instance
		/// through the interface.
		/// </summary>
		public sealed class Factory : IGUIDebugFormFactory
		{
			public IGUIDebugForm CreateForm(VALREVEX.Service.Data.IServer system, Func<VALREVEX.Service.Data.IMonitor> monitor_creator)
			{
				return new GUIDebugForm(system, monitor_creator);
			}
		}


		/// <summary>
		/// Chain of control Name values from a top-level form down to the panel holding the unit
		/// control. button2_Click walks it through tree node texts, and GetUnitControl walks it
		/// through live controls.
		/// </summary>
		List<string> UnitControlPath;

		/// <summary>
		/// Global switch set by the Disable All checkbox. While false, AddDebugMessage drops
		/// messages and the tick discards anything still queued.
		/// </summary>
		bool dp_enable = true;
		/// <summary>
		/// The category shown in listViewProcLog. It is empty until the first category arrives and
		/// the tick selects it.
		/// </summary>
		string dp_SelectedProc = "";
		/// <summary>
		/// Row backgrounds alternate by group index modulo the list length, which is 2 here.
		/// </summary>
		List<Color> dp_entryColors = new List<Color>(){ Color.White, Color.LightCyan };

		VALREVEX.Service.Data.IServer m_system;

		Func<VALREVEX.Service.Data.IMonitor> m_CreateMonitor;
		/// <summary>
		/// Checked by each timer tick, so a tick already queued after closing only stops the
		/// timers.
		/// </summary>
		bool m_IsClosing = false;
		/// <summary>
		/// Offset added to DateTime.Now for FakeDate and the preview label. It is zero until Set is
		/// pressed.
		/// </summary>
		TimeSpan m_FakeDateDiff = new TimeSpan(0);
		List<VALREVEX.Service.Data.IMonitor> m_Monitors = new List<VALREVEX.Service.Data.IMonitor>();

		/// <summary>
		/// InitializeComponent must run first because the later steps read designer controls such
		/// as dtpFakeDate and numericProcShowFrames. The dp_ state must exist before
		/// HookDebugProcEvents attaches listProc_SelectedIndexChanged, which reads dp_processes.
		/// </summary>
		private GUIDebugForm(VALREVEX.Service.Data.IServer system, Func<VALREVEX.Service.Data.IMonitor> create_monitor)
		{
			InitializeComponent();
			labelFakeDateEdit.Text = dtpFakeDate.Value.ToLongDateString();
			VerifyFakePassportControls();
			
            this.UnitControlPath = new List<string>();
            this.UnitControlPath.Add("MainForm");
            this.UnitControlPath.Add("MainPanel");
            this.UnitControlPath.Add("MainControl");
            this.UnitControlPath.Add("VALREVEXTabControl");
            this.UnitControlPath.Add("CustomTab");
            this.UnitControlPath.Add("CustomViewContainer");
            this.UnitControlPath.Add("UnitDataContainer");
            this.UnitControlPath.Add("MainTabControl");
            this.UnitControlPath.Add("ViewTabPage");
            this.UnitControlPath.Add("UnitControlView");
            this.UnitControlPath.Add("ControlPanel");


            // The control tree is a snapshot taken here. Forms opened later only appear after
            // Refresh List.
            LoadAllForms();

            m_system = system;

            m_CreateMonitor = create_monitor;

			// DEBUG PROCESS
			dp_cqEventsToAdd = new ConcurrentQueue< Tuple<string, DebugProcEntry> > ();
			// dp_showFrames must be set before DebugProcRefreshColumns, which divides by it. The
			// designer default is 4.
			dp_showFrames = (int)numericProcShowFrames.Value;
			dp_refreshEntryList = false;
			dp_processes = new Dictionary<string, DebugProcess> ();
			DebugProcRefreshColumns();

			// SERVICE DEBUG
			ServLoadFormats();
			// Each context menu item carries its ServFormatType in Tag, so the single shared click
			// handler knows which format was chosen.
			cmenuServPropDefault.Tag = ServFormatType.Default;
			cmenuServPropHex.Tag = ServFormatType.Hex;
			cmenuServPropSN.Tag = ServFormatType.SN;
			cmenuServPropSubpath.Tag = ServFormatType.Subpath;
			cmenuServPropTime.Tag = ServFormatType.TimeT;

			// ATTACH EVENT HANDLERS
			HookDebugProcEvents();
        }
        #region IGUIDebugForm
		public bool IsShown { get { return Visible; } }
		public void CloseForm()
		{
			Close();
		}
		public void ShowForm()
		{
			// Show is called only when the window is hidden. BringToFront runs either way, so a
			// repeated call raises an open window.
			if (!Visible)
				Show();
			BringToFront();
		}
		#endregion
		#region utility
		/// <summary>
		/// Explicit implementation that forwards the interface member to Control.IsDisposed.
		/// </summary>
		bool IGUIDebugForm.IsDisposed { get { return this.IsDisposed; } }
        #endregion
        #region All Controls
        /// <summary>
        /// Rebuilds the tree from Application.OpenForms, which includes this debug form itself.
        /// </summary>
        public void LoadAllForms()
        {
            this.treeControls.Nodes.Clear();
            foreach (var form in Application.OpenForms.OfType<Form>())
            {
                this.treeControls.Nodes.Add(this.CreateNode(form));
            }
        }
        /// <summary>
        /// Node labels prefer Name, then the quoted Text, then the bracketed type name. Tag keeps
        /// the control for the property grid. The method recurses through every child control.
        /// </summary>
        private TreeNode CreateNode(Control control)
        {
            String name;
            if (!String.IsNullOrWhiteSpace(control.Name))
                name = control.Name;
            else if (!String.IsNullOrWhiteSpace(control.Text))
                name = "\"" + control.Text + "\"";
            else
                name = "[" + control.GetType().Name + "]";
            var node = new TreeNode(name);
            node.Tag = control;
            foreach (Control child in control.Controls)
            {
                node.Nodes.Add(this.CreateNode(child));
            }
            return node;
        }
        private void GUIDebug_FormClosing(object sender, FormClosingEventArgs e)
        {
			m_IsClosing = true;
			DisableTimers();
			ClearMonitors();
        }
		void DisableTimers()
		{
			timerDebugProcess.Enabled = false;
			timerFakeDate.Enabled = false;
			timerInfoRefresh.Enabled = false;
		}
		/// <summary>
		/// Column widths depend on the list's client width, so the next debug process tick
		/// recomputes the columns and rebuilds the rows.
		/// </summary>
		private void GUIDebugForm_ResizeEnd(object sender, EventArgs e)
		{
			dp_refreshEntryList = true;
			dp_refreshColumns = true;
		}
        private void button1_Click(object sender, EventArgs e)
        {
            this.LoadAllForms();
        }
        /// <summary>
        /// The label shows the control's name and type, with its Text on a second line when that
        /// text is not empty.
        /// </summary>
        private void treeView1_AfterSelect(object sender, TreeViewEventArgs e)
        {
            var tnode = e.Node;
            if (tnode.Tag != null && tnode.Tag is Control)
            {
                this.propertyGridControls.SelectedObject = tnode.Tag;
                var ctl = tnode.Tag as Control;
                this.label1.Text = ctl.Name + " [" + ctl.GetType().ToString() + "]";
                if (ctl.Text != null && ctl.Text != "")
                    this.label1.Text += Environment.NewLine + "\"" + ctl.Text + "\"";
            }
            else
            {
                this.propertyGridControls.SelectedObject = null;
                this.label1.Text = "";
            }
        }
        /// <summary>
        /// Walks UnitControlPath against node texts, which CreateNode takes from Name. The walk
        /// stops at the first name that is missing. The first child of the deepest match is
        /// selected, or the match itself if it has no children. For example, if the path matches
        /// down to ViewTabPage only, ViewTabPage's first child is selected. If nothing matches, the
        /// selection becomes null and nothing is expanded.
        /// </summary>
        private void button2_Click(object sender, EventArgs e)
        {
            TreeNodeCollection nodes = this.treeControls.Nodes;
            TreeNode last_node = null;
            TreeNode last_top_node = null;

            foreach (var name in this.UnitControlPath)
            {
                last_node = null;
                foreach (TreeNode node in nodes)
                {
                    if (node.Text == name)
                    {
                        last_node = node;
                        nodes = node.Nodes;
                        break;
                    }
                }
                if (last_node == null)
                    break;
                last_top_node = last_node;
            }

            if (last_top_node != null && last_top_node.Nodes.Count > 0)
                this.treeControls.SelectedNode = last_top_node.Nodes[0];
            else
                this.treeControls.SelectedNode = last_top_node;

            if (last_top_node != null)
                this.treeControls.SelectedNode.Expand();

            this.treeControls.Focus();
        }
		/// <summary>
		/// Walks the live control hierarchy along UnitControlPath. The unit control is the first
		/// child of the final path element. When names repeat at one level, the inner loop keeps
		/// the last match.
		/// </summary>
		private IUnitCustomControl GetUnitControl()
		{
			// FIND ANY OPEN UNIT CONTROL
			if (this.UnitControlPath == null || this.UnitControlPath.Count < 1)
				return null;

			Control unitView = null;
			foreach(Form f in Application.OpenForms.OfType<Form>())
				if (f.Name == this.UnitControlPath[0]) 
				{
					unitView = f;
					break;
				}

			for (int i=1; i<this.UnitControlPath.Count; ++i)
			{
				Control ctrl = null;
				foreach(Control c in unitView.Controls)
					if (c.Name == this.UnitControlPath[i])
						ctrl = c;

				if (ctrl == null)
					break;

				unitView = ctrl;
			}

			// If the walk stopped early, unitView is an intermediate control whose name differs
			// from the last path entry, so null is returned.
			if (unitView.Name == this.UnitControlPath.Last() && unitView.Controls.Count > 0)
			{
				return unitView.Controls[0] as IUnitCustomControl;
			}
			else
				return null;
		}
        private void button4_Click(object sender, EventArgs e)
        {
            this.treeControls.CollapseAll();
        }
        private void button3_Click(object sender, EventArgs e)
        {
            this.treeControls.ExpandAll();
        }
		private void buttonExpandSelected_Click(object sender, EventArgs e)
		{
			if (this.treeControls.SelectedNode != null)
				this.treeControls.SelectedNode.ExpandAll();
		}
		private void buttonCollapseSelected_Click(object sender, EventArgs e)
		{
			if (this.treeControls.SelectedNode != null)
				this.treeControls.SelectedNode.Collapse();
		}
        #endregion
        #region Debug Info
		/// <summary>
		/// The previous selection is restored only if the new category list still contains it. The
		/// combo box is emptied and disabled when no unit control is found.
		/// </summary>
		private void RefreshDebugCategories()
		{
			var ctrl = this.GetUnitControl();
			if (ctrl == null)
			{
				comboDebugCats.Items.Clear();
				comboDebugCats.Enabled = false;
				return;
			}

			var categories = ctrl.GetDebugInfoCategories();
			var prev_selected = comboDebugCats.SelectedItem;
			comboDebugCats.Items.Clear();
			comboDebugCats.Items.AddRange(categories.ToArray());
			comboDebugCats.Enabled = true;
			if (prev_selected != null && comboDebugCats.Items.Contains(prev_selected))
				comboDebugCats.SelectedItem = prev_selected;
		}
		private void RefreshSelectedDebugInfo()
		{
			var ctrl = this.GetUnitControl();
			if (ctrl == null)
			{
                textUnitDebugInfo.Text = "(no unit in view)";
                labelUnitDebugInfoName.Text = DateTime.Now.ToString();
                return;
			}

			// With no category chosen, "default" is requested from the unit control.
			textUnitDebugInfo.Text = ctrl.GetDebugInfo(comboDebugCats.SelectedItem != null ? comboDebugCats.SelectedItem.ToString() : "default");
			labelUnitDebugInfoName.Text = ctrl.Unit.ModelName + " [" + ctrl.GetType() + "]" + Environment.NewLine + DateTime.Now.ToString();
		}
		private void button5_Click(object sender, EventArgs e)  // refresh list of categories and refresh info
		{
			RefreshDebugCategories();
			RefreshSelectedDebugInfo();
		}
		private void comboBox1_SelectedIndexChanged(object sender, EventArgs e)  // refresh debug info of selected category
		{
			RefreshSelectedDebugInfo();
		}
		/// <summary>
		/// The spin box is in seconds, with a range of 1 to 1000, so the interval runs from 1000 to
		/// 1,000,000 ms. For example, a value of 5 gives 5000 ms.
		/// </summary>
		void UpdateRefreshTimer()
		{
			this.numInfoRefresh.Enabled = checkInfoAutoRefresh.Checked;
			this.timerInfoRefresh.Enabled = checkInfoAutoRefresh.Checked;
			this.timerInfoRefresh.Interval = 1000 * Convert.ToInt32(numInfoRefresh.Value);
		}
		private void checkInfoAutoRefresh_CheckedChanged(object sender, EventArgs e)
		{
			UpdateRefreshTimer();
		}
		private void numInfoRefresh_ValueChanged(object sender, EventArgs e)
		{
			UpdateRefreshTimer();
		}
		private void timerInfoRefresh_Tick(object sender, EventArgs e)
		{
			if (m_IsClosing)
			{
				DisableTimers();
				return;
			}
			RefreshSelectedDebugInfo();
		}
		private void tabOther_Click(object sender, EventArgs e)
		{
			UpdateRefreshTimer();
		}

		#endregion
		#region Debug Process
		/// <summary>
		/// Cap on the number of categories kept in dp_processes. The tick evicts the least recently
		/// updated categories to stay within it.
		/// </summary>
		private const int MaxNumProcess = 20;

		/// <summary>
		/// Log for one category. Entries are kept in arrival order. Groups are runs of consecutive
		/// entries that share BaseStackHash, and each entry's Group indexes this list.
		/// </summary>
		private class DebugProcess 
		{
			public bool      Enabled {get; set;}
			public bool      Paused  {get; set;}

			/// <summary>
			/// Compared when evicting categories; the most recently updated ones survive.
			/// </summary>
			public DateTime  LastUpdated;

			/// <summary>
			/// MaxDepth is the deepest trace seen in the group. Rows use it to shift shallower
			/// traces right so that frames at equal depth from the stack bottom share a column.
			/// </summary>
			public class GroupInfo
			{
				public int   Hash {get; set;}
				public int   MaxDepth {get; set;}
				public int   EntryFrame {get; set;}

				public GroupInfo(int _hash, int _max_depth = 0, int _entry_frame = -1)
				{
					this.Hash = _hash;
					this.MaxDepth = _max_depth;
					this.EntryFrame = _entry_frame;
				}
			}

			public List<DebugProcEntry> Entries;
			public List<GroupInfo>      Groups;

			public DebugProcess()
			{
				Enabled = true;
				Paused = false;
				Entries = new List<DebugProcEntry>();
				Groups = new List<GroupInfo>();
				LastUpdated = DateTime.Now;
			}

			public bool AddEntry(DebugProcEntry _entry, out int refresh_group)
			{
				// returns true if anything was added. 
				// refresh_group is set to the group that should be refreshed, or -1 if none.
				refresh_group = -1;

				try {
					if (!this.Enabled)
						return false; 
					
					// A missing trace counts as depth 0.
					int depth = _entry.Trace != null ? _entry.Trace.FrameCount : 0;

					// update groups
					if (Groups.Count == 0 || Groups.Last().Hash != _entry.BaseStackHash)
						Groups.Add(new GroupInfo(_entry.BaseStackHash, depth, _entry.EntryFrame));

					_entry.Group = Groups.Count-1;

					// add entry
					Entries.Add(_entry);

					// update group depth
					if (Groups[_entry.Group].MaxDepth < depth)
					{
						Groups[_entry.Group].MaxDepth = depth;
						refresh_group = _entry.Group;
					}

					LastUpdated = DateTime.Now;
					return true;

				} catch { return false; }
			}
		}
		Dictionary<string, DebugProcess> dp_processes;
		ConcurrentQueue< Tuple<String, DebugProcEntry> > dp_cqEventsToAdd;
		int dp_showFrames;
		bool dp_refreshEntryList; // flag to indicate refreshing entry list next timerDebugProcess_Tick, set by Paused change
		bool dp_refreshColumns; // flag to indicate refreshing entry column headers next timerDebugProcess_Tick, set be ResizeEnd or FramesDisplayed change


		/// <summary>
		/// The entry, including its stack hashing, is built on the caller's thread. Only the
		/// ConcurrentQueue is touched here, and the UI tick does everything else.
		/// </summary>
		public void AddDebugMessage(string _details, string _category, StackTrace _trace, DateTime _time)
		{
			if (dp_enable)
				dp_cqEventsToAdd.Enqueue(Tuple.Create(_category, new DebugProcEntry(_trace, _details, _time)));
		}

		private void timerDebugProcess_Tick(object sender, EventArgs e)
		{
			if (m_IsClosing)
			{
				DisableTimers();
				return;
			}

			try 
			{
				// Detached so that rebuilding listProc and setting its selection below does not
				// run listProc_SelectedIndexChanged. The finally block reattaches it.
				UnhookDebugProcEvents();

				if (dp_refreshColumns)
				{
					DebugProcRefreshColumns();
					dp_refreshColumns = false;
				}

				/// PROCESS ADD MESSAGE QUEUE
		        Tuple<String, DebugProcEntry> queued_event;
		        bool added_valid_category = false;
		        var list_indices_added = new List<int>();
		        var groupsToRefresh = new List<int>();

			    // Drains the whole queue each tick. Entries dequeued while dp_enable is false are
			    // lost.
			    while (dp_cqEventsToAdd.TryDequeue(out queued_event))
			    {
			        if (!dp_enable)
			            continue;

			        string category = queued_event.Item1;
			        DebugProcEntry entry = queued_event.Item2;
			            
			        if (dp_processes == null)
		            {
		                dp_processes = new Dictionary<string, DebugProcess>();
		                added_valid_category = true;
		            }

			        if (!dp_processes.ContainsKey(category))
			        {
			            // Keeps the 19 most recently updated categories and then adds the new one,
			            // so the count stays at 20. If the selected category is evicted, the
			            // listProc refresh below falls back to the first item.
			            if (dp_processes.Count >= MaxNumProcess)
			            {
			                // logic for dropping an old process
			                var kvps = dp_processes.OrderByDescending(kvp => kvp.Value.LastUpdated).Take(MaxNumProcess-1);
			                dp_processes = kvps.ToDictionary(kvp => kvp.Key, kvp => kvp.Value);
			            }

			            dp_processes.Add(category, new DebugProcess());
			            added_valid_category = true;
			        }

			        if (dp_processes[category].Enabled)
			        {
						// add entry
				        int refresh_group;
				        bool any = dp_processes[category].AddEntry(entry, out refresh_group);

				        // Row indices are collected only for the selected, unpaused category.
				        // Entries for other categories are shown on their next full rebuild.
				        if (any && dp_SelectedProc == category && !dp_processes[category].Paused) 
				        {
				            list_indices_added.Add(dp_processes[category].Entries.Count-1);

				            if (refresh_group > -1 && !groupsToRefresh.Contains(refresh_group))
								groupsToRefresh.Add(refresh_group);
				        }

				    }
			        
			    }

			    // Update program list
			    if (added_valid_category)
			    {
			        // listProc is refilled whenever a category was added. Its order follows the
			        // dictionary's enumeration.
			        this.listProc.Items.Clear();
			        this.listProc.Items.AddRange(dp_processes.Keys.ToArray());
					if (dp_SelectedProc != null && listProc.Items.Contains(dp_SelectedProc))
						listProc.SelectedItem = dp_SelectedProc;
					else 
				    {
						listProc.SelectedIndex = 0;
						dp_SelectedProc = (String)listProc.SelectedItem;
						dp_refreshEntryList = true;
					}
			    }

				// The full rebuild waits until the Debug Process tab is shown. Until then the flag
				// stays set.
				if (dp_refreshEntryList && tabControlMain.SelectedTab == tabPageProc) 
				{
					DebugProcRefreshEntryList();
					dp_refreshEntryList = false;
				}
				else if (groupsToRefresh.Any())
				{
					var proc = dp_processes[dp_SelectedProc];
					// Only rows whose group's MaxDepth grew are redrawn, found by scanning every
					// entry of the selected category.
					var indicesToRefresh = proc.Entries.Select((en,idx) => new {e=en, i=idx}).Where(x => groupsToRefresh.Contains(x.e.Group)).Select(x => x.i);
					foreach (var ind in indicesToRefresh)
					{
						if (listViewProcLog.Items.Count > ind)
						{
						    var lvi = listViewProcLog.Items[ind];
				            DebugProcRefreshListViewItemContents(ref lvi, dp_SelectedProc, ind);
						}
					}
				}
		    	
				if (list_indices_added.Any() && dp_processes[dp_SelectedProc].Enabled && !dp_processes[dp_SelectedProc].Paused && 
					tabControlMain.SelectedTab == tabPageProc)
		        {
	            	var newItems = new List<ListViewItem>();
		            foreach (var ii in list_indices_added)
		            {
					    // Blank items are padded so that entry index ii lines up with its future
					    // row position. For example, with 10 rows and ii = 12, items for rows 10,
					    // 11 and 12 are created.
					    while (listViewProcLog.Items.Count + newItems.Count <= ii)
					    	newItems.Add(new ListViewItem());
					    var lvi = listViewProcLog.Items.Count > ii ? listViewProcLog.Items[ii] : newItems[ii-listViewProcLog.Items.Count];
					    DebugProcRefreshListViewItemContents(ref lvi, dp_SelectedProc, ii);
					}
					listViewProcLog.Items.AddRange(newItems.ToArray());
		        }
			} catch (Exception ex ) {
				/// there might be an unhandled exception somewhere...
				textProcDetails.Text = "ERROR: " + DateTime.Now.ToString("HH:mm:ss.ffff") + " : " + ex.Message + 
					Environment.NewLine + textProcDetails.Text;
			} finally {
				HookDebugProcEvents();
			}
		}


		/// <summary>
		/// The short form is "Method (File.cs:42)". The full form adds the declaring type and the
		/// parameter list, and puts "- " in front of frames without a file name. For such frames,
		/// Path.GetFileName(null) yields null and the line number is 0, so the text reads "Method
		/// (:0)".
		/// </summary>
		string DebugProcGetFrameText(StackFrame frame, bool full_name = false) 
		{
			var m = frame.GetMethod();
            string name_str = "";
            var f = frame.GetFileName();

			if (full_name) 
			{
		        name_str = String.Format("{0}.{1}({2})", 
		            m.ReflectedType.FullName, 
		            m.Name, 
		            String.Join(",", m.GetParameters().Select(o => String.Format("{0} {1}", o.ParameterType, o.Name)).ToArray()));

			} else {
		        name_str = String.Format("{0}", m.Name);
			}


	        string result = (full_name && String.IsNullOrWhiteSpace(f) ? "- " : "") + 
	        	String.Format("{0} ({1}:{2})", name_str, Path.GetFileName(frame.GetFileName()), frame.GetFileLineNumber());
	        return result;
		}

		/// <summary>
		/// Returns true when every entry has a trace and all share one BaseStackHash, including
		/// when there are no entries at all. Any null entry or missing trace gives false.
		/// </summary>
		bool DebugProcIsFromSameEvent(params DebugProcEntry[] entries)
		{
		    if (entries.All(e => e != null && e.Trace != null)) {
		        return entries.Select(e => e.BaseStackHash).Distinct().Count() <= 1;
		    } else {
		        return false;
		    }
		}

		/// <summary>
		/// Columns are Time at 150 px, then dp_showFrames frame columns, then Entry Frame and
		/// Details at 150 px each. Each frame column gets max((width - 450) / frames, 100) px. For
		/// example, 595 px with 4 frames gives 100 px, and 1250 px with 4 frames gives 200 px.
		/// </summary>
		void DebugProcRefreshColumns()
		{
			const int MAJORDETAIL_CON = 150;
			const int FRAME_TOTALMIN_CON = 300;

            var overall = listViewProcLog.ClientSize.Width;
            var distribute = Math.Max((overall-(MAJORDETAIL_CON+FRAME_TOTALMIN_CON))/dp_showFrames, 100);

            listViewProcLog.Columns.Clear();

            listViewProcLog.Columns.Add("Time", 150);
            for (int i=0; i<dp_showFrames-1; ++i)
            	listViewProcLog.Columns.Add("Frame " + i, distribute);
            listViewProcLog.Columns.Add("Frame " + (dp_showFrames-1) + "[- #dots]", distribute);

            listViewProcLog.Columns.Add("Entry Frame", MAJORDETAIL_CON);
            listViewProcLog.Columns.Add("Details", MAJORDETAIL_CON);
		}

		/// <summary>
		/// Rebuilds every row of the selected category from its entries. An exception becomes a
		/// single ERROR row instead of propagating.
		/// </summary>
		void DebugProcRefreshEntryList()
		{
			try {
				listViewProcLog.Items.Clear();

				var procName = dp_SelectedProc;
				if (procName != null && dp_processes != null && dp_processes.ContainsKey(procName))
				{
					DebugProcess proc = dp_processes[procName];
					List<ListViewItem> listViewItems = new List<ListViewItem>();

					for (int i=0; i<proc.Entries.Count; ++i)
					{
						var entry = proc.Entries[i];

						var lvi = new ListViewItem();
				        DebugProcRefreshListViewItemContents(ref lvi, procName, i);
						listViewItems.Add(lvi);
					}

					listViewProcLog.Items.AddRange(listViewItems.ToArray());
				}

			} catch (Exception e) {
				listViewProcLog.Items.Add("ERROR: " + e.Message);
			}

		}
		/// <summary>
		/// Fills one row: time, the frame columns, the entry frame and the first line of the
		/// details. Frame columns are right-shifted by offset = max_stackframes - num_stackframes,
		/// so column i shows frame i - offset.
		/// </summary>
		void DebugProcRefreshListViewItemContents(ref ListViewItem lvi, string category, int index) 
		{
			if (lvi == null)
				return;

			if (!dp_processes.ContainsKey(category) || dp_processes[category].Entries.Count <= index)
			{
				lvi.SubItems.Clear();
				lvi.BackColor = dp_entryColors[0];
				return;
			}

			var proc = dp_processes[category];
			var ent = proc.Entries[index];
			lvi.Tag = ent;

			int groupIndex = (ent.Group >= 0 && ent.Group < proc.Groups.Count) ? ent.Group : -1;
			DebugProcess.GroupInfo group = (groupIndex >= 0) ? proc.Groups[ent.Group] : new DebugProcess.GroupInfo(0);

			// The group index picks the alternating background, so neighbouring groups contrast.
			lvi.BackColor = dp_entryColors[groupIndex % dp_entryColors.Count];

			// max_stackframes is at least dp_showFrames. For example, with 4 columns, group depth
			// 10 and a 7-frame trace, the offset is 3 and frame 0 lands in the last column.
			int max_stackframes = Math.Max(dp_showFrames, group.MaxDepth);
			int num_stackframes = ent.Trace != null ? ent.Trace.FrameCount : 0;

			// Make row of texts and colors
			List<string> subitem_texts = new List<string>();
			List<Color> subitem_forecolors = new List<Color>();

			subitem_texts.Add(ent.Time.ToString("HH:mm:ss:fffffff"));	
			subitem_forecolors.Add(Color.Black);

			// Get Subitem texts and colors from debug event
			for (int i=0; i<dp_showFrames; ++i)
			{
				var f = i - (max_stackframes-num_stackframes);

				string text = "";
				Color color = Color.Black;

				if (ent.Trace == null)
				{
					text = "";
				}
				else if (f >= num_stackframes)
				{
					text = "(error)";
					color = Color.Green;
				}
				else if (f >= 0)
				{
					var stackframe = ent.Trace.GetFrame(f);
					text = DebugProcGetFrameText(stackframe, false);
					var filename = stackframe.GetFileName();

					if (String.IsNullOrWhiteSpace(filename))
						color = Color.Gray;
					else
						color = Color.Black;
				}
				// vvv put this here because this will overlap with index zero, which we want to be the first frame even if not all frames are shown.
				else if (i == dp_showFrames-1 && ent.Trace != null) 
				{
					var stackframe = ent.Trace.GetFrame(0);
					text = String.Concat(Enumerable.Repeat(". ", (max_stackframes-(dp_showFrames-1)-num_stackframes))) 
						+ DebugProcGetFrameText(stackframe, false);

					if (String.IsNullOrWhiteSpace(stackframe.GetFileName()))
						color = Color.Gray;
					else
						color = Color.Black;
				} 
				else 
					text = "";

				subitem_texts.Add(text);
				subitem_forecolors.Add(color);
			}

			// Determine entry frame string and add to texts/colors
			string entryFrameString = "";
			int entryDistance = 0;
			// The shown frame is EntryFrame - 1, the last frame with a file name. EntryFrame 0 is
			// skipped.
			if (ent.EntryFrame > 0 && ent.EntryFrame < ent.Trace.FrameCount)
			{
				// dp_showFrames - offset is how many of this trace's frames are visible. For
				// example, with 4 columns, offset 0 and EntryFrame 6, the distance is 2 and the
				// text is "[-2] name". A frame already within view gives "[+n]".
				entryDistance = ent.EntryFrame - (dp_showFrames-(max_stackframes-ent.Trace.FrameCount));
				entryFrameString = DebugProcGetFrameText(ent.Trace.GetFrame(ent.EntryFrame-1), false);
			}
			if (entryDistance > 0)
				entryFrameString = "[-" + entryDistance + "] " + entryFrameString;
			else if (entryDistance < 0)
				entryFrameString = "[+" + (-entryDistance) + "] " + entryFrameString;

			subitem_texts.Add(entryFrameString);
			subitem_forecolors.Add(Color.Blue);

			if (ent.Details != null)
			{
				// Only the first non-empty line of the details fits in the column. The Details tab
				// shows the full text.
				subitem_texts.Add((ent.Details).Split(new string[1] {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault() ?? "");
				subitem_forecolors.Add(Color.Red);
			}

			// Set requests to ListViewItem and SubItems
            lvi.UseItemStyleForSubItems = false;
			// Existing subitems are reused first and missing ones are appended, so one row object
			// can be redrawn in place during the tick.
			for (int i=0; i<subitem_texts.Count && i<lvi.SubItems.Count; i++)
			{
				var sub = lvi.SubItems[i];
				sub.Text = subitem_texts[i];
			}
			lvi.SubItems.AddRange(subitem_texts.Skip(lvi.SubItems.Count).ToArray());
			for (int i=0; i<lvi.SubItems.Count; ++i)
            {
				var sub = lvi.SubItems[i];
    			sub.ForeColor = subitem_forecolors[i];
    			sub.BackColor = lvi.BackColor;
            }
		}
		void UnhookDebugProcEvents()
		{
			listProc.SelectedIndexChanged -= this.listProc_SelectedIndexChanged;
		}
		/// <summary>
		/// Unhooking first guarantees the handler is attached at most once, however often this
		/// runs.
		/// </summary>
		void HookDebugProcEvents()
		{
			UnhookDebugProcEvents();
			listProc.SelectedIndexChanged 	+= this.listProc_SelectedIndexChanged;
		}
		/// <summary>
		/// Setting the two checkboxes fires their own CheckedChanged handlers. Those write the same
		/// Enabled and Paused values back and may request a rebuild.
		/// </summary>
		private void listProc_SelectedIndexChanged(object sender, EventArgs e)
		{
			dp_SelectedProc = listProc.SelectedItem.ToString();
			dp_refreshEntryList = true;
			if (dp_processes.ContainsKey(dp_SelectedProc)) 
			{
				checkProcDisableSelected.Checked = !dp_processes[dp_SelectedProc].Enabled;
				checkProcPauseSelected.Checked = dp_processes[dp_SelectedProc].Paused;
			}
		}
		private void checkProcDisableAll_CheckedChanged(object sender, EventArgs e)
		{
			// listProc is disabled along with logging, so the selected category cannot change
			// while messages are dropped.
			dp_enable = !checkProcDisableAll.Checked;
			listProc.Enabled = dp_enable;
			if (dp_enable && dp_processes.ContainsKey(dp_SelectedProc) 
				&& dp_processes[dp_SelectedProc].Enabled && !dp_processes[dp_SelectedProc].Paused)
			{
				dp_refreshEntryList = true;
			}
		}

		private void checkProcPauseSelected_CheckedChanged(object sender, EventArgs e)
		{
			if (dp_processes.ContainsKey(dp_SelectedProc))
			{
				var set_pause = checkProcPauseSelected.Checked;
				dp_processes[dp_SelectedProc].Paused = set_pause;
				// Rows are not appended while a category is paused, so unpausing rebuilds the
				// whole list.
				if (!set_pause)
				{
					dp_refreshEntryList = true;
				}
			}
		}

		private void checkProcDisableSelected_CheckedChanged(object sender, EventArgs e)
		{
			if (dp_processes.ContainsKey(dp_SelectedProc))
			{
				var set_enable = !checkProcDisableSelected.Checked;
				dp_processes[dp_SelectedProc].Enabled = set_enable;
				if (dp_enable)
				{
					if (set_enable && !dp_processes[dp_SelectedProc].Paused)
					{
						dp_refreshEntryList = true;
					}
				}
			}
		}
        private void buttonProcDetails_Click(object sender, EventArgs e)
        {
			DebugProcShowDetails();
        }
		private void buttonProcClearAll_Click(object sender, EventArgs e)
		{
			DebugProcClearAll();
		}
		private void buttonProcClearSelected_Click(object sender, EventArgs e)
		{
			DebugProcClearSelected();
		}
		/// <summary>
		/// For each selected row, lists the full trace with each frame indented by its index, then
		/// the details. Rows are separated by a rule of 50 '=' characters. The method then switches
		/// to the Details tab.
		/// </summary>
		private void DebugProcShowDetails()
		{
			textProcDetails.Clear();
            var list = new List<string>();
            foreach (ListViewItem li in listViewProcLog.SelectedItems)
            {
				string text = "";

            	var ent = li.Tag as DebugProcEntry;
            	if (ent != null)
            	{
	                text = "";
		            if (ent.Trace != null) 
		                text += String.Join(Environment.NewLine, ent.Trace.GetFrames().Select((f, index) => new string(' ', index) + DebugProcGetFrameText(f, true)));

	                text += Environment.NewLine;
	                text += String.Join(Environment.NewLine, new string[] { ent.Details });
	            }

            	list.Add(text);
            }

			textProcDetails.Text = String.Join(Environment.NewLine + Environment.NewLine + 
                new string('=', 50) + Environment.NewLine + Environment.NewLine, list);
			tabControlProc.SelectTab(tabPageProcDetails);
		}
		/// <summary>
		/// Only the category selected in listProc is cleared. Groups is left as is, so group
		/// numbering continues from before the clear.
		/// </summary>
		private void DebugProcClearAll()
		{
			var procName = listProc.SelectedItem as string;
			if (procName != null && dp_processes.ContainsKey(procName))
			{
				dp_processes[procName].Entries.Clear();
				dp_refreshEntryList = true;
			}
		}
		private void DebugProcClearSelected()
		{

		}
		/// <summary>
		/// The menu opens only for a right click that lands on the focused row.
		/// </summary>
		private void listViewProcLog_MouseClick(object sender, MouseEventArgs e)
		{
			if (e.Button == System.Windows.Forms.MouseButtons.Right)
			if (listViewProcLog.FocusedItem != null)
			if (listViewProcLog.FocusedItem.Bounds.Contains(e.Location)) 
				cmenuProcList.Show(System.Windows.Forms.Cursor.Position);
		}

		private void cmenuProcList_Opening(object sender, System.ComponentModel.CancelEventArgs e)
		{
			// Show details is offered only when at least one selected row is tagged with an entry.
			// Clear is always hidden and Refresh is always shown.
			var any_selected = listProc.SelectedItem != null && listViewProcLog.FocusedItem != null &&
				dp_processes != null && dp_processes.ContainsKey(listProc.SelectedItem.ToString()) &&
				listViewProcLog.SelectedItems.OfType<ListViewItem>().Any(lvi => lvi.Tag is DebugProcEntry);

			cmItemProcDetails.Enabled = cmItemProcDetails.Visible = any_selected;
			cmItemProcClear.Enabled = cmItemProcClear.Visible = false;
			cmItemProcRefresh.Enabled = cmItemProcRefresh.Visible = true;
		}
		private void cmItemProcDetails_Click(object sender, EventArgs e)
		{
			DebugProcShowDetails();
		}
		private void cmItemProcClear_Click(object sender, EventArgs e)
		{

		}
		private void cmItemProcRefresh_Click(object sender, EventArgs e)
		{
			DebugProcRefreshColumns();
			DebugProcRefreshEntryList();
		}
		private void numericProcShowFrames_ValueChanged(object sender, EventArgs e)
		{
			// The spin box minimum of 1 keeps DebugProcRefreshColumns from dividing by zero.
			dp_showFrames = Convert.ToInt32(numericProcShowFrames.Value);
			dp_refreshEntryList = true;
			dp_refreshColumns = true;
		}
		private void groupBoxProcSelectionOptions_Enter(object sender, EventArgs e)
		{

		}
		#endregion
		#region Physical Network
		/// <summary>
		/// Builds the node tree recursively from each entity's Children values. A null entity
		/// becomes a "(null)" placeholder node.
		/// </summary>
		private TreeNode CreateNetworkNode(VALREVEX.Service.Data.IPhysicalEntity entity)
		{
			if (entity == null)
				return new TreeNode("(null)");

			var node = new TreeNode(entity.DisplayName() + " [" + entity.GetType().Name + "]");
			node.Tag = entity;

			foreach(var c in entity.Children.Select(c => c.Value))
			{
				var child = CreateNetworkNode(c);
				if (child != null)
					node.Nodes.Add(child);
			}

			return node;
		}

		private void buttonNetworkRefresh_Click(object sender, EventArgs e)
		{
			// The grid is cleared before the tree so it does not keep showing an entity from the
			// old tree.
			propertyGridNetwork.SelectedObject = null;
			treeViewNetwork.Nodes.Clear();
			TreeNode root_node = null;
			if (m_system == null) 
			{
				treeViewNetwork.Nodes.Add("system is null");
			}
			else if (m_system.Root == null)
			{
				treeViewNetwork.Nodes.Add("root is null");
			}
			else 
			{
				root_node = CreateNetworkNode(m_system.Root);
			}

			if (root_node != null)
				treeViewNetwork.Nodes.Add(root_node);
			else
				treeViewNetwork.Nodes.Add("node is null");
		}

		private void treeViewNetwork_AfterSelect(object sender, TreeViewEventArgs e)
		{
			// Any exception is shown in the grid and the label instead of propagating out of the
			// event.
			try 
			{
				VALREVEX.Service.Data.IPhysicalEntity select_entity = null;

				if (treeViewNetwork.SelectedNode != null || treeViewNetwork.SelectedNode.Tag != null)
				{
					propertyGridNetwork.SelectedObject = treeViewNetwork.SelectedNode.Tag;
					select_entity = treeViewNetwork.SelectedNode.Tag as VALREVEX.Service.Data.IPhysicalEntity;
				}

				if (select_entity != null)
					labelNetworkItem.Text = select_entity.DisplayName() + " [" + select_entity.GetType().FullName + "]";
				else
					labelNetworkItem.Text = "(null)";
			} 
			catch (Exception ex) 
			{
				propertyGridNetwork.SelectedObject = ex;
				labelNetworkItem.Text = ex.GetType().FullName + ": " + ex.Message;
			}
		}
		#endregion
		#region Fake Date / Time
        /// <summary>
        /// The offset applies only while the window is visible and the checkbox is on; otherwise
        /// the real current time is returned. For example, with the offset set one hour ahead,
        /// 09:00 reads as 10:00.
        /// </summary>
        public DateTime FakeDate
		{
			get
			{
				if (Visible && checkBoxFakeDate.Checked)
					return DateTime.Now + m_FakeDateDiff;
				return DateTime.Now;
			}
		}

		private void checkBox1_CheckedChanged(object sender, EventArgs e)
		{

		}
		void dateTimePicker1_ValueChanged(object sender, EventArgs e)
		{
			labelFakeDateEdit.Text = dtpFakeDate.Value.ToLongDateString();
		}
		private void timerFakeDate_Tick(object sender, EventArgs e)
		{
			if (m_IsClosing)
			{
				DisableTimers();
				return;
			}
			// The preview always includes the offset, whether or not the checkbox is on.
			var now = DateTime.Now + m_FakeDateDiff;
			labelFakeDateUsing.Text = now.ToLongDateString() + "  " + now.ToLongTimeString();
		}
		private void buttonFakeDateSet_Click(object sender, EventArgs e)
		{
			// The difference is measured at the moment of the click and then stays fixed, so the
			// faked clock keeps running from that point. The picker's Value includes the date even
			// though it displays only the time.
			m_FakeDateDiff = dtpFakeDate.Value - DateTime.Now;
		}
		#endregion
		#region Fake Passport
		public FakePassportInfo FakePassport
		{
			// An unchecked box yields null. Otherwise the spin value, from 0 to 999, is converted
			// to int.
			get { return new FakePassportInfo(checkFakePassportTM.Checked ? 
				(int?)numericFakePassportTM.Value : (int?)null); }
		}
		void VerifyFakePassportControls()
		{
			numericFakePassportTM.Enabled = checkFakePassportTM.Checked;
		}
		private void checkFakePassportTM_CheckedChanged(object sender, EventArgs e)
		{
			VerifyFakePassportControls();
		}
		#endregion
		#region Service Debug
		/// <summary>
		/// Path separator for the keys of m_ServFormats.
		/// </summary>
		private const string ServFormatDictDelimiter = ".";
		private const string ServFormatWildCard = "*";
		/// <summary>
		/// Element names such as "_3" or "_12" map to "*", so one format choice applies to every
		/// array element. "_a" stays unchanged.
		/// </summary>
		private const string ServFormatArrayRegex = @"^_\d+$";

		/// <summary>
		/// A node's ForeColor records what changed against the previous capture. CreateServiceNode
		/// reads its children's colours back to mark parents.
		/// </summary>
		private static Color ServChangedNodesOrPropsColor = Color.Blue;
		private static Color ServChangedValuesColor = Color.Red;
		private static Color ServChangedChildColor = Color.Purple;

		/// <summary>
		/// Restores the selected tree node and property across rebuilds, matched by their text.
		/// </summary>
		List<string> ServiceLastSelNodePath;
		string ServiceLastSelProp;
		/// <summary>
		/// Maps a node path key to a table of property formats for that node.
		/// </summary>
		Dictionary<string, Dictionary<string, ServFormatType>> m_ServFormats;
		/// <summary>
		/// Either null or the same dictionary object stored in m_ServFormats, so edits made through
		/// it are saved.
		/// </summary>
		Dictionary<string, ServFormatType> m_CurFormat;
		List<ServNodeView> m_ServNodeView;

		private string ServFormatName(string name)
		{
			if (Regex.IsMatch(name, ServFormatArrayRegex))
				return ServFormatWildCard;
			return name;
		}

		private string ServFormatFileName()
		{
			var app_dir = Static.GetAppDataFolder();
			return Path.Combine(app_dir,"GUIDebugServFormats.xml");
		}
		/// <summary>
		/// A missing file leaves m_ServFormats unchanged. Any failure, including duplicate keys
		/// hitting ToDictionary, sets it to null.
		/// </summary>
		private void ServLoadFormats()
		{
			FileStream fs = null;
			try 
			{
				var serializer = new XmlSerializer(typeof(List<ServFormatItem>), 
					new XmlRootAttribute("ServFormatItems"));
	            var fileName = ServFormatFileName();
	            if (File.Exists(fileName))
	            {
		            fs = new FileStream(fileName, FileMode.Open);
	    	        var items = serializer.Deserialize(fs) as List<ServFormatItem>;
	    	        if (items != null)
	    	        	m_ServFormats = items.ToDictionary(x => x.key, x => 
	    	        		x.formats.ToDictionary(y => y.key, y => y.format));
	    	    }

	        } catch { 
	        	m_ServFormats = null;
	        } finally {
	        	if (fs != null)
	        		fs.Close();
	        }
		}
		/// <summary>
		/// Does nothing while no formats exist. It creates the folder if needed, and write failures
		/// are ignored.
		/// </summary>
		private void ServSaveFormats()
		{
			if (m_ServFormats == null)
				return;
			try 
			{
				var serializer = new XmlSerializer(typeof(List<ServFormatItem>), 
					new XmlRootAttribute("ServFormatItems"));
	            var fileName = ServFormatFileName();

				new FileInfo(fileName).Directory.Create();
				var tw = new StreamWriter(fileName);
	    	    var items = m_ServFormats.Select(x => new ServFormatItem(x.Key, x.Value)).ToList();
	            serializer.Serialize(tw, items);
	            tw.Close();
	        } 
	        catch (Exception)
	        {
	        }
		}
		/// <summary>
		/// Builds the path from the root to the selected node, joined with "." and with array names
		/// wildcarded. For example, Root &gt; Items &gt; _2 &gt; State gives "Root.Items.*.State".
		/// With nothing selected it returns an empty string.
		/// </summary>
		private string ServGetTreenodeString()
		{
			var all = new List<string>();
			for(var tn = treeService.SelectedNode; tn != null; tn = tn.Parent)
			{
				var name = ServFormatName(tn.Text);
				all.Add(name);
			}

			all.Reverse();
			return string.Join(ServFormatDictDelimiter, all.ToArray());
		}
		/// <summary>
		/// Only Hex alters the text; any other format returns it as given. Unsigned parsing is
		/// tried first, and a negative value is reinterpreted as 64-bit two's complement. For
		/// example, "255" gives "0000 0000 0000 00FF" and "-1" gives "FFFF FFFF FFFF FFFF".
		/// Unparsable text is returned unchanged.
		/// </summary>
		private string ServPropFormat(string text, ServFormatType format)
		{
			var result = text;
			switch(format)
			{
			case ServFormatType.Hex:
				{
					ulong uval;
					long ival;
					bool parsed;

					parsed = ulong.TryParse(text, out uval);
					if (!parsed)
					{
						parsed = long.TryParse(text, out ival);
						if (parsed)
							uval = (ulong)ival;
					}
					if (parsed)
						result = ((uval >> 48) & 0xffff).ToString("X4") + " " + 
						((uval >> 32) & 0xffff).ToString("X4") + " " +
						((uval >> 16) & 0xffff).ToString("X4") + " " + 
						((uval >> 0) & 0xffff).ToString("X4");
				}
				break;
			}

			return result;
		}
		private void UnhookServiceDebugEvents()
		{
			buttonServiceRefresh.Click -= this.buttonServiceRefresh_Click;
			treeService.AfterSelect -= this.treeService_AfterSelect;
			cmenuServPropDefault.Click -= this.cmenuServPropDefault_Click;
			cmenuServPropHex.Click -= this.cmenuServPropDefault_Click;
			cmenuServPropSN.Click -= this.cmenuServPropDefault_Click;
			cmenuServPropSubpath.Click -= this.cmenuServPropDefault_Click;
			cmenuServPropTime.Click -= this.cmenuServPropDefault_Click;
		}
		/// <summary>
		/// Unhooking first keeps each handler attached once, even when a nested handler re-hooks
		/// before an outer one finishes.
		/// </summary>
		private void HookServiceDebugEvents()
		{
			UnhookServiceDebugEvents();
			buttonServiceRefresh.Click += this.buttonServiceRefresh_Click;
			treeService.AfterSelect += this.treeService_AfterSelect;
			cmenuServPropDefault.Click += this.cmenuServPropDefault_Click;
			cmenuServPropHex.Click += this.cmenuServPropDefault_Click;
			cmenuServPropSN.Click += this.cmenuServPropDefault_Click;
			cmenuServPropSubpath.Click += this.cmenuServPropDefault_Click;
			cmenuServPropTime.Click += this.cmenuServPropDefault_Click;
		}
		/// <summary>
		/// Reads DebugXML from the system, parses it and links it to the last capture in the list.
		/// It then adds and selects a new list item and rebuilds the tree. A parse failure becomes
		/// an Error element, so the capture still appears.
		/// </summary>
		private void buttonServiceRefresh_Click(object sender, EventArgs e)
		{
			try 
			{
				UnhookServiceDebugEvents();
				var service_txt = m_system.DebugXML;
				var capture = new ServiceCapture();
				capture.XMLText = service_txt;
				try 
				{
					capture.XMLTree = XElement.Parse(service_txt);
				}
				catch(Exception xmlParseException)
				{
					capture.XMLTree = new XElement("Error", xmlParseException.Message);
				}
				capture.Time = DateTime.Now;

				if (listServiceCaptures.Items.Count > 0)
				{
					// The baseline is always the last capture in the list, not the one the user
					// has selected.
					var prevCapture = listServiceCaptures.Items[listServiceCaptures.Items.Count-1].Tag as ServiceCapture;
					capture.PreviousCapture = prevCapture;
				} 
				else 
				{
					capture.PreviousCapture = null;
				}

				// create item to list
				var item = new ListViewItem(capture.Time.ToLongTimeString());
				item.Tag = capture;

				listServiceCaptures.Items.Add(item);
				item.Selected = true;

				UpdateServiceTreeView();
			} catch (Exception ex) {
				MessageBox.Show("Error getting service debug text: \n\n" + ex.Message);
			} finally {
				HookServiceDebugEvents();
			}
		}
		private void listServiceCaptures_SelectedIndexChanged(object sender, EventArgs e)
		{
			try {
				UnhookServiceDebugEvents();
				UpdateServiceTreeView();
			} finally {
				HookServiceDebugEvents();
			}
		}
		private void treeService_AfterSelect(object sender, TreeViewEventArgs e)
		{
			try {
				UnhookServiceDebugEvents();
				UpdateServicePropListView();
			} finally {
				HookServiceDebugEvents();
			}
		}
		private void listServiceProps_SelectedIndexChanged(object sender, EventArgs e)
		{
			try {
				UnhookServiceDebugEvents();
				UpdateServiceTextBox();
			} finally {
				HookServiceDebugEvents();
			}
		}
		/// <summary>
		/// After confirmation, rebuilding with no capture selected leaves the tree empty.
		/// </summary>
		private void buttonServiceClear_Click(object sender, EventArgs e)
		{
			try {
				UnhookServiceDebugEvents();
				if (MessageBox.Show("Are you sure you want to clear all service captures?", "Service Debug", MessageBoxButtons.OKCancel) 
					== System.Windows.Forms.DialogResult.OK)
				{
					listServiceCaptures.Items.Clear();
					UpdateServiceTreeView();
				}
			} finally {
				HookServiceDebugEvents();
			}
		}
		private void buttonServiceCopyXML_Click(object sender, EventArgs e)
		{
			try {
				UnhookServiceDebugEvents();
				if (listServiceCaptures.SelectedItems.Count >= 1) 
				{
					var capture = listServiceCaptures.SelectedItems[0].Tag as ServiceCapture;
					if (capture != null && capture.XMLText != null)
					{
						// The raw text is copied, so captures whose parsing failed still yield
						// their original XML.
						System.Windows.Forms.Clipboard.SetText(capture.XMLText);
					}
				}
			} finally {
				HookServiceDebugEvents();
			}
		}
		/// <summary>
		/// The current format of the clicked property is checked in the menu. Its name is stored in
		/// cmenuServProp.Tag for the click handler to read.
		/// </summary>
		private void listServiceProps_MouseClick(object sender, MouseEventArgs e)
		{
			if (e.Button == System.Windows.Forms.MouseButtons.Right)
			if (listServiceProps.FocusedItem != null)
			if (listServiceProps.FocusedItem.Bounds.Contains(e.Location)) 
			{
				// Open format context menu
				var key = ServFormatName(listServiceProps.FocusedItem.Text);
				var format = ServFormatType.Default;
				if (m_CurFormat != null)
					m_CurFormat.TryGetValue(key, out format);

				var menu_items = new ToolStripMenuItem[]{
					cmenuServPropDefault, cmenuServPropHex, cmenuServPropSN,
					cmenuServPropSubpath, cmenuServPropTime};
				foreach(var tsmi in menu_items)
					tsmi.Checked = (tsmi.Tag is ServFormatType) && ((ServFormatType)tsmi.Tag == format);

				cmenuServProp.Tag = listServiceProps.FocusedItem.Text;
				cmenuServProp.Show(System.Windows.Forms.Cursor.Position);
			}
		}
		/// <summary>
		/// Shared by all five format items, with the item's Tag telling them apart. Default removes
		/// the property's entry. Any other format creates the node's table on first use, registers
		/// it under the current path and sets the entry. Every change is saved immediately and the
		/// list is reformatted.
		/// </summary>
		private void cmenuServPropDefault_Click(object sender, EventArgs e)
		{
			var txt_item = sender as ToolStripMenuItem;
			if (txt_item == null || !(txt_item.Tag is ServFormatType) || !(cmenuServProp.Tag is string))
				return;

			var key = ServFormatName(cmenuServProp.Tag as string);
			var format = (ServFormatType)txt_item.Tag;

			if (format == ServFormatType.Default)
			{
				if (m_CurFormat != null)
					m_CurFormat.Remove(key);
			}
			else
			{
				if (m_CurFormat == null)
				{
					if (m_ServFormats == null)
						m_ServFormats = new Dictionary<string, Dictionary<string, ServFormatType>>();
					
					m_CurFormat = new Dictionary<string, ServFormatType>();

					var dict_key = ServGetTreenodeString();
					if (dict_key != null)
						m_ServFormats[dict_key] = m_CurFormat;
				}

				m_CurFormat[key] = format;
			}

			ServSaveFormats();
			ServFormatPropList();
		}
		// create a tree node of children from an incoming one
		private static TreeNode CreateServiceNode(string name, string class_name, IEnumerable<XElement> children, IEnumerable<XElement> prev_sc_children)
		{
			// A null child sequence yields a "(null)" node.
			if (children == null)
				return new TreeNode("(null)");

			// Elements with child elements become sub-nodes recursively. Leaf elements become
			// property rows of (name, value, changed). Each child is compared with the first
			// previous sibling of the same local name.
			var node = new TreeNode(name);
			List<Tuple<string, string, bool>> propRow = new List<Tuple<string, string, bool>>(); // name, value, changed

			int prevCounter = 0;	// how many node children that match the previous capture
			bool changedProperties = false; // true when a property value is changed
			bool changedChildrenNumber = false;		// true when a children count is changed
			bool changedChild = false;	// true when ANY child has changed

			foreach(var child in children)
			{
				var prev_child = prev_sc_children == null ? null : prev_sc_children.FirstOrDefault(x => x.Name.LocalName == child.Name.LocalName);
				if (prev_child != null)
					prevCounter += 1;

				var inner_children = child.Elements();
				if (inner_children.Any())
				{
					// node
					var inner_prev_children = prev_child != null ? prev_child.Elements() : null;
					// The class attribute becomes the node's Tag caption, or an empty string when
					// it is absent.
					var classAttr = child.Attribute("class");
					var inner_class = classAttr != null ? classAttr.Value : "";
					var innerNode = CreateServiceNode(child.Name.LocalName, inner_class, child.Elements(), inner_prev_children);
					if (innerNode != null) 
					{
						node.Nodes.Add(innerNode);

						if (innerNode.ForeColor == ServChangedNodesOrPropsColor || 
							innerNode.ForeColor == ServChangedValuesColor || 
							innerNode.ForeColor == ServChangedChildColor)
								changedChild = true;
					}
				}
				else 
				{
					// property
					string prev_prop_value = prev_child != null ? prev_child.Value : null;
					string prop_value = child.Value;
					bool changed = prev_prop_value != prop_value;

					// A property with no previous counterpart counts as added rather than changed
					// in value, but its row is still marked changed.
					if (prev_prop_value == null)
						changedChildrenNumber = true;
					else if (changed)
						changedProperties = true;

					propRow.Add(Tuple.Create(child.Name.LocalName, prop_value, changed));
				}
			}

			// compare children and previous children using the previous counter
			if (prev_sc_children == null || prevCounter != children.Count() || prevCounter != prev_sc_children.Count())
				changedChildrenNumber = true;

			// determine if this node changed and store it in its foreground color.
			if (changedProperties)
				node.ForeColor = ServChangedValuesColor;
			else if (changedChildrenNumber)
				node.ForeColor = ServChangedNodesOrPropsColor;
			else if (changedChild)
				node.ForeColor = ServChangedChildColor;

			// The (class, rows) pair is read back by UpdateServicePropListView when the node is
			// selected.
			node.Tag = Tuple.Create(class_name, propRow);
			return node;
		}
		/// <summary>
		/// Records the selected path, merges the expansion state and rebuilds from the selected
		/// capture against its baseline. It then reapplies the expansion, reselects by walking node
		/// texts, and scrolls. EndUpdate in finally keeps the tree from staying frozen after an
		/// exception.
		/// </summary>
		private void UpdateServiceTreeView()
		{

			try {
				treeService.BeginUpdate();

				// keep track of selected node and its path
				var selectedNode = treeService.SelectedNode;
				if (selectedNode != null)
				{
					List<string> node_path = new List<string>();
					node_path.Add(selectedNode.Text);
					selectedNode = selectedNode.Parent;
					while (selectedNode != null)
					{
						node_path.Add(selectedNode.Text);
						selectedNode = selectedNode.Parent;
					}
					node_path.Reverse();
					this.ServiceLastSelNodePath = node_path;
				}

				// Save service node view
				if (m_ServNodeView == null)
					m_ServNodeView = new List<ServNodeView>();

				// Only top-level nodes are handled here. ServNodeView recurses into deeper levels.
				foreach (TreeNode node in treeService.Nodes)
				{
					if (node.Nodes.Count >= 1)
					{
						if (node.IsExpanded)
						{
							var view = m_ServNodeView.Find(x => x.Text == node.Text);
							if (view == null)
								m_ServNodeView.Add(new ServNodeView(node));
							else
								view.UpdateChildren(node);
						}
						else
							m_ServNodeView.RemoveAll(x => x.Text == node.Text);
					}
				}

				// clear and refill tree
				treeService.Nodes.Clear();

				IEnumerable<XElement> prev_children = null;
				// The tree is built from the selected capture. With no selection it stays empty.
				if (listServiceCaptures.SelectedItems.Count > 0)
				{
					var selectedCapture = listServiceCaptures.SelectedItems[0].Tag as ServiceCapture;
					if (selectedCapture != null) 
					{
						if (selectedCapture.PreviousCapture != null)
							prev_children = selectedCapture.PreviousCapture.XMLTree.Elements();

						treeService.Nodes.Add(CreateServiceNode(selectedCapture.XMLTree.Name.LocalName, 
							"Root", selectedCapture.XMLTree.Elements(), prev_children));
					}
				}


				// restore service node view
				if (m_ServNodeView != null)
				{
					foreach (TreeNode node in treeService.Nodes)
					{
						if (node.Nodes.Count >= 1)
						{
							var view = m_ServNodeView.Find(x => x.Text == node.Text);
							if (view != null)
								view.ApplyToTree(node);
							else
								node.Collapse();
						}
					}
				}

				// set last selected node
				if (this.ServiceLastSelNodePath != null && treeService.Nodes.Count >= 1)
				{
					// Walks the saved path by text and stops at the first miss, so the deepest
					// matching node is selected. If even the first name misses, no selection is
					// made.
					var trav = treeService.Nodes;
					foreach(var str in this.ServiceLastSelNodePath)
					{
						bool match = false;
						foreach(TreeNode node in trav)
							if (node.Text == str)
							{
								selectedNode = node;
								match = true;
								break;
							}

						if (!match)
							break;

						trav = selectedNode.Nodes;
					}

					if (selectedNode != null)
						treeService.SelectedNode = selectedNode;
				}

				if (treeService.Nodes.Count > 0)
					treeService.Nodes[0].EnsureVisible();

				if (treeService.SelectedNode != null)
					treeService.SelectedNode.EnsureVisible();

			} finally {
				treeService.EndUpdate();
			}

			// Runs after EndUpdate, so the property list reads the restored tree selection.
			UpdateServicePropListView();
		}
		private void UpdateServicePropListView()
		{

			// The selected property name is remembered before the list is cleared so it can be
			// reselected afterwards.
			if (listServiceProps.SelectedItems.Count >= 1)
				this.ServiceLastSelProp = listServiceProps.SelectedItems[0].Text;

			var selectedTreeNode = treeService.SelectedNode;
			listServiceProps.Items.Clear();

			if (selectedTreeNode != null)
			{
				var tnode_tag = selectedTreeNode.Tag as Tuple<string, List<Tuple<string, string, bool>>>;
				if (tnode_tag != null)
				{
					labelServiceNodeName.Text = tnode_tag.Item1 ?? selectedTreeNode.Text;

					foreach (var proprow in tnode_tag.Item2)
					{
						ListViewItem item = new ListViewItem(new[] { proprow.Item1, proprow.Item2 } );
						// Tag keeps the raw value, so formats are always applied to the original
						// text and never to already formatted text.
						item.Tag = proprow.Item2;
						if (proprow.Item3)
							item.ForeColor = ServChangedValuesColor;

						listServiceProps.Items.Add(item);
					}

					// The current format table must be looked up for this node before the rows are
					// formatted.
					ServUpdateCurFormat();
					ServFormatPropList();
				}

			} else {
				listServiceProps.Items.Add(new ListViewItem("(no properties)"));
			}

			if (this.ServiceLastSelProp != null)
			{
				foreach (ListViewItem lvi in listServiceProps.Items)
					if (lvi.Text == this.ServiceLastSelProp)
					{
						lvi.Selected = true;
						break;
					}
			}

			UpdateServiceTextBox();
		}
		private void ServUpdateCurFormat()
		{
			string service_name = null;
			bool found = false;
			// The lookup uses the current tree path. Without a match m_CurFormat becomes null, and
			// the rows keep their raw values.
			if (m_ServFormats != null)
			{
				service_name = ServGetTreenodeString();
				if (service_name != null)
					found = m_ServFormats.TryGetValue(service_name, out m_CurFormat);
			}

			if (!found)
				m_CurFormat = null;
		}
		private void ServFormatPropList()
		{
			if (m_CurFormat == null)
				return;
			// Rows without a value subitem or a string Tag, such as "(no properties)", are
			// skipped.
			foreach(ListViewItem item in listServiceProps.Items)
			{
				if (item.SubItems.Count >= 2 && item.Tag is string)
				{

					var prop_key = ServFormatName(item.SubItems[0].Text);
					var prop_val = item.Tag as string;
					ServFormatType format;
					if (!m_CurFormat.TryGetValue(prop_key, out format))
						format = ServFormatType.Default;

					item.SubItems[1].Text = ServPropFormat(prop_val, format);
				}
			}
		}
		/// <summary>
		/// Shows the raw value, then the displayed and possibly formatted value, on a second line.
		/// </summary>
		private void UpdateServiceTextBox()
		{
			textServicePropertyDetails.Text = "";
			if (listServiceProps.SelectedItems.Count >= 1)
			{
				var props = listServiceProps.SelectedItems[0];
				if (props.SubItems.Count >= 2)
				{
					var text = "";
					if (props.Tag is string)
						text = (string)props.Tag + Environment.NewLine;
					text += props.SubItems[1].Text;
					textServicePropertyDetails.Text = text;
				}
			}
		}
        #endregion
        #region Monitor

		void MonitorMessageHandler(int N)
		{
			// BeginInvoke posts the update to the form's thread, so these handlers work whatever
			// thread raises the monitor events.
			this.BeginInvoke((MethodInvoker)delegate {
				MonitorOutput("Received message (" + N.ToString() + ")");
			});
		}
		void MonitorReadHandler(string address, string data)
		{
			this.BeginInvoke((MethodInvoker)delegate {
				MonitorOutput(String.Format("[{0,-10}] Read:  {1}", address, data));
			});	
		}
		void MonitorWriteHandler(string address, string data)
		{
			this.BeginInvoke((MethodInvoker)delegate {
				MonitorOutput(String.Format("[{0,-10}] Write: {1}", address, data));
			});	
		}

		/// <summary>
		/// Each click creates another monitor with all three events subscribed. They accumulate in
		/// m_Monitors until cleared.
		/// </summary>
		private void buttonMonitorStart_Click(object sender, EventArgs e)
		{
			try 
			{
				var monitor = m_CreateMonitor();
				monitor.MessageFired 		+= this.MonitorMessageHandler;
				monitor.EndpointDataRead 	+= this.MonitorReadHandler;
				monitor.EndpointDataWrite 	+= this.MonitorWriteHandler;
				m_Monitors.Add(monitor);
				MonitorOutput("Created monitor");
			} catch (Exception ex) {
				MonitorOutput("Error creating monitor: " + ex.Message);
			}
		}

		private void buttonGetThing_Click(object sender, EventArgs e)
		{
			foreach (var monitor in m_Monitors)
			{
				if (monitor == null)
					continue;
				try {
					MonitorOutput("Signature = " + monitor.Signature.ToString());
				} catch (Exception ex) {
					MonitorOutput("Error getting signature: " + ex.Message);
				}
			}
		}

		/// <summary>
		/// Only the first monitor fires a message, with N taken from the spin box (0 to 100000).
		/// </summary>
		private void buttonMonitorFireMessage_Click(object sender, EventArgs e)
		{
			if (m_Monitors.Count > 0)
			{
				if (m_Monitors[0] == null)
					MonitorOutput("Error: m_Monitors[0] is null");

				try {
					int N = Convert.ToInt32(numMonitorFireMessage.Value);
					m_Monitors[0].FireMessage(N);
					MonitorOutput("Fired Message (" + N + ")");

				} catch (Exception ex) {
					MonitorOutput("Error firing message: " + ex.Message);
				}

			} else {
				MonitorOutput("No monitors created");
			}

		}

		private void buttonMonitorClear_Click(object sender, EventArgs e)
		{

			ClearMonitors();
			MonitorOutput("Monitors cleared");
		}

		private void MonitorOutput(string text)
		{
			// New lines are prepended, so the newest output is at the top.
			textMonitorOutput.Text = String.Format("[{0}] {1}", DateTime.Now.ToString("hh:mm:ss"), text) + Environment.NewLine + textMonitorOutput.Text;
		}
		/// <summary>
		/// Events are unsubscribed before each monitor is disposed, and the list is emptied. This
		/// runs on Clear All and when the form closes.
		/// </summary>
		private void ClearMonitors()
		{
			foreach (var monitor in m_Monitors)
			{
				if (monitor == null)
					continue;
				monitor.MessageFired 		-= this.MonitorMessageHandler;
				monitor.EndpointDataRead 	-= this.MonitorReadHandler;
				monitor.EndpointDataWrite 	-= this.MonitorWriteHandler;
				monitor.Dispose();
			}
			m_Monitors.Clear();
		}


        #endregion
	}
}
