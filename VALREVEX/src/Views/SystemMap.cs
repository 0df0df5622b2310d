using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;

namespace VALREVEX
{
	/// <summary>
	/// The network map: the rings of the network (T1GroupIcon) or the nodes of a ring (NodeMapIcon),
	/// each at its saved position. An icon is dragged with the mouse and its position saved on
	/// release. A node's menu goes to its left or right fibre neighbour, opens its unit window and
	/// shows its ties; the map's menu arranges the nodes.
	/// </summary>
	public class SystemMap : UserControl, IViewControl
	{
		private IServer m_H7System;
		private readonly Panel m_Map = new Panel();
		private readonly List<IMapIcon> m_Icons = new List<IMapIcon>();
		private readonly ContextMenuStrip m_NodeMenu = new ContextMenuStrip();
		private IMapIcon m_DragIcon;
		private Point m_DragOffset;
		private INode m_SelectedNode;

		/// <summary>Raised to open the unit window of a unit (MainForm / the snap-in open it).</summary>
		public event Action<IUnit> UnitWindowRequested;

		/// <summary>Raised when a node is selected on the map.</summary>
		public event Action<INode> NodeSelected;

		public SystemMap()
		{
			Name = "SystemMap";
			m_Map.Name = "MapPanel";
			m_Map.Dock = DockStyle.Fill;
			m_Map.AutoScroll = true;
			m_Map.BackColor = Color.White;
			m_Map.ContextMenuStrip = new ContextMenuStrip();
			m_Map.ContextMenuStrip.Items.Add(MainFormStrings.AutoArrangeNodes, null, (s, e) => AutoArrangeNodes());
			m_NodeMenu.Items.Add(MainFormStrings.GoToLeftFibre, null, (s, e) => GoToLeftFibre());
			m_NodeMenu.Items.Add(MainFormStrings.GoToRightFibre, null, (s, e) => GoToRightFibre());
			m_NodeMenu.Items.Add(MainFormStrings.OpenUnitWindow, null, (s, e) => OpenUnitWindow(m_SelectedNode));
			m_NodeMenu.Items.Add(MainFormStrings.ShowTiesInfo, null, (s, e) => ShowTiesInfo(m_SelectedNode));
			Controls.Add(m_Map);
		}

		public IPhysicalEntity Entity { get; set; }

		public IServer H7System
		{
			get { return m_H7System; }
			set
			{
				m_H7System = value;
				RefreshView();
			}
		}

		public IList<IMapIcon> Icons
		{
			get { return m_Icons; }
		}

		public Panel MapPanel
		{
			get { return m_Map; }
		}

		public INode SelectedNode
		{
			get { return m_SelectedNode; }
			set
			{
				m_SelectedNode = value;
				foreach (NodeMapIcon icon in m_Icons.OfType<NodeMapIcon>())
					icon.ForeColor = icon.Node == value ? Color.Blue : Color.Black;
				if (value != null && NodeSelected != null)
					NodeSelected(value);
			}
		}

		/// <summary>
		/// The ring the map shows (the entity's ring for a node or unit); null for the network.
		/// </summary>
		public IRing Ring
		{
			get
			{
				for (IPhysicalEntity e = Entity; e != null; e = e.Parents.FirstOrDefault())
				{
					if (e is IRing)
						return (IRing)e;
				}
				return null;
			}
		}

		public void RefreshView()
		{
			foreach (Control icon in m_Icons.OfType<Control>())
				icon.Dispose();
			m_Icons.Clear();
			m_Map.Controls.Clear();
			if (m_H7System == null || m_H7System.Root == null)
				return;

			IRing ring = Ring;
			if (ring != null)
			{
				foreach (INode node in ring.Nodes())
				{
					NodeMapIcon icon = new NodeMapIcon(node);
					icon.ContextMenuStrip = m_NodeMenu;
					icon.MouseDown += (s, e) => SelectedNode = node;
					AddIcon(icon);
				}
				if (Entity is INode)
					SelectedNode = (INode)Entity;
				else if (Entity is IUnit)
					SelectedNode = ((IUnit)Entity).Node();
			}
			else
			{
				IPhysicalEntity scope = Entity ?? m_H7System.Root;
				foreach (IRing r in scope.Descendants().OfType<IRing>())
					AddIcon(new T1GroupIcon(r));
			}
		}

		private void AddIcon(Control icon)
		{
			icon.MouseDown += (s, e) => { if (e.Button == MouseButtons.Left) BeginDrag((IMapIcon)icon, e.Location); };
			icon.MouseMove += (s, e) => { if (m_DragIcon == icon) DragTo(icon.Location + (Size)e.Location); };
			icon.MouseUp += (s, e) => EndDrag();
			m_Icons.Add((IMapIcon)icon);
			m_Map.Controls.Add(icon);
		}

		/// <summary>
		/// Starts dragging an icon grabbed at a point of the icon.
		/// </summary>
		public void BeginDrag(IMapIcon icon, Point grabbedAt)
		{
			m_DragIcon = icon;
			m_DragOffset = grabbedAt;
			icon.Dragging = true;
		}

		/// <summary>
		/// Moves the dragged icon so that its grabbed point is at a point of the map.
		/// </summary>
		public void DragTo(Point mapPoint)
		{
			Control icon = m_DragIcon as Control;
			if (icon != null)
				icon.Location = new Point(mapPoint.X - m_DragOffset.X, mapPoint.Y - m_DragOffset.Y);
		}

		/// <summary>
		/// Drops the dragged icon and saves its position.
		/// </summary>
		public void EndDrag()
		{
			IMapIcon icon = m_DragIcon;
			if (icon == null)
				return;
			m_DragIcon = null;
			icon.Dragging = false;
			SavePosition(icon);
		}

		private void SavePosition(IMapIcon icon)
		{
			icon.SavePosition(m_Map.AutoScrollPosition);
			T1GroupIcon ringIcon = icon as T1GroupIcon;
			if (ringIcon != null)
				ringIcon.SetChanges();
		}

		/// <summary>
		/// Places the nodes of the ring on a circle, in ring order, and saves their positions.
		/// </summary>
		public void AutoArrangeNodes()
		{
			List<NodeMapIcon> nodes = m_Icons.OfType<NodeMapIcon>().ToList();
			if (nodes.Count == 0)
				return;
			int radius = Math.Max(100, nodes.Count * 30);
			Point center = new Point(radius + 60, radius + 40);
			for (int i = 0; i < nodes.Count; i++)
			{
				double angle = 2 * Math.PI * i / nodes.Count - Math.PI / 2;
				nodes[i].Location = new Point(center.X + (int)(radius * Math.Cos(angle)) - nodes[i].Width / 2 + m_Map.AutoScrollPosition.X,
					center.Y + (int)(radius * Math.Sin(angle)) - nodes[i].Height / 2 + m_Map.AutoScrollPosition.Y);
				SavePosition(nodes[i]);
			}
		}

		/// <summary>The node on the right fibre of a node (its RightNodeID).</summary>
		public INode RightFibreNode(INode node)
		{
			IRing ring = Ring;
			if (node == null || ring == null)
				return null;
			return ring.Nodes().FirstOrDefault(n => n.ID() == node.RightNodeID);
		}

		/// <summary>The node whose right fibre goes to a node.</summary>
		public INode LeftFibreNode(INode node)
		{
			IRing ring = Ring;
			if (node == null || ring == null)
				return null;
			return ring.Nodes().FirstOrDefault(n => n.RightNodeID == node.ID());
		}

		public void GoToLeftFibre()
		{
			INode node = LeftFibreNode(m_SelectedNode);
			if (node != null)
				SelectedNode = node;
		}

		public void GoToRightFibre()
		{
			INode node = RightFibreNode(m_SelectedNode);
			if (node != null)
				SelectedNode = node;
		}

		/// <summary>
		/// Opens the unit window of the node's left optic unit (its first unit without one).
		/// </summary>
		public void OpenUnitWindow(INode node)
		{
			if (node == null)
				return;
			IUnit unit = node.LeftOpticUnit() ?? node.GetUnits().FirstOrDefault();
			if (unit != null && UnitWindowRequested != null)
				UnitWindowRequested(unit);
		}

		/// <summary>
		/// The CBW ties between a node and its tie node as the CBW-Tie Table lists them: the side of
		/// the near unit and its port, the side of the far unit and its port.
		/// </summary>
		public IList<CbwTieItem> GetCbwTies(INode node, ulong tieNodeID)
		{
			INode tieNode = m_H7System.NodeByID(tieNodeID);
			return node.GetNodeTies(tieNodeID).Select(t => new CbwTieItem
			{
				SideNear = UnitSide(node, t.UnitIdNear),
				CbwPortNear = t.PortIdNear,
				SideTie = UnitSide(tieNode, t.UnitIdFar),
				CbwPortTie = t.PortIdFar,
			}).ToList();
		}

		/// <summary>
		/// The ties of CBW-Tie Table rows: each side stands for the node's unit on that side.
		/// </summary>
		public IList<NodeTieItem> ToNodeTies(INode node, INode tieNode, IEnumerable<CbwTieItem> cbwTies)
		{
			return cbwTies.Select(c => new NodeTieItem
			{
				UnitIdNear = SideUnitID(node, c.SideNear),
				PortIdNear = c.CbwPortNear,
				UnitIdFar = SideUnitID(tieNode, c.SideTie),
				PortIdFar = c.CbwPortTie,
			}).ToList();
		}

		static Sides UnitSide(INode node, uint permanentID)
		{
			IUnit unit = node == null ? null : node.GetUnits().FirstOrDefault(u => u.PermanentID() == permanentID);
			if (unit == null)
				return default(Sides);
			return (UnitSideTypes)unit.Side == UnitSideTypes.RightSide ? Sides.Right : Sides.Left;
		}

		static uint SideUnitID(INode node, Sides side)
		{
			if (node == null)
				return 0;
			IUnit unit = side == Sides.Right ? node.RightOpticUnit() : node.LeftOpticUnit();
			return unit == null ? 0 : unit.PermanentID();
		}

		/// <summary>
		/// Shows the CBW-Tie Table of a node and its default tie node; the changed ties are written
		/// back to the node.
		/// </summary>
		public void ShowTiesInfo(INode node)
		{
			if (node == null || m_H7System == null)
				return;
			ulong tieNodeID = node.DefaultNodeTieID;
			IList<CbwTieItem> ties = GetCbwTies(node, tieNodeID);
			try
			{
				ShowTieTable(node, tieNodeID, ties);
			}
			catch (Exception ex)
			{
				MessageBox.Show("The CBW-Tie Table cannot be shown here: " + ex.Message, MainFormStrings.ShowTiesInfo);
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		private void ShowTieTable(INode node, ulong tieNodeID, IList<CbwTieItem> ties)
		{
			INode tieNode = m_H7System.NodeByID(tieNodeID);
			NodeTieInfoItem info = node.NodeTieInfos.FirstOrDefault(i => i.TieNodeID == tieNodeID);
			CbwTieTableHost.ShowDialog(node.ID(), (byte)NodeID.GetRing(node.ID()), (byte)node.NodeNo(),
				(byte)NodeID.GetRing(tieNodeID), (byte)NodeID.GetNode(tieNodeID), ties,
				cbwTies => node.SetTie(tieNodeID, info.X, info.Y, ToNodeTies(node, tieNode, cbwTies)));
		}

		public void Deactivate()
		{
			EndDrag();
		}
	}
}
