using System;
using System.Drawing;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
	/// <summary>
	/// Map icon of one node of a ring: its name (or alias) on a box coloured by its alarm state, at
	/// the node's saved map position.
	/// </summary>
	public class NodeMapIcon : Control, IMapIcon
	{
		private readonly INode m_Node;
		private bool m_Dragging;

		public NodeMapIcon(INode node)
		{
			if (node == null)
				throw new ArgumentNullException("node");
			m_Node = node;
			Size = new Size(90, 36);
			RefreshInfo();
		}

		public INode Node
		{
			get { return m_Node; }
		}

		public Point Center
		{
			get { return new Point(Left + Width / 2, Top + Height / 2); }
		}

		public bool Dragging
		{
			get { return m_Dragging; }
			set { m_Dragging = value; }
		}

		/// <summary>
		/// Writes the icon's map position (its location without the scroll offset) to the node.
		/// </summary>
		public void SavePosition(Point ScrollPosition)
		{
			m_Node.SetPosition(Location.X - ScrollPosition.X, Location.Y - ScrollPosition.Y);
		}

		public void RefreshInfo()
		{
			if (!m_Dragging)
				Location = new Point(m_Node.X, m_Node.Y);
			Text = m_Node.DisplayName();
			switch (m_Node.OperationalAlarmStatus())
			{
				case OperationalAlarmStatus.Alarm:
				case OperationalAlarmStatus.Down:
					BackColor = Color.Red;
					break;
				case OperationalAlarmStatus.Yellow:
					BackColor = Color.Yellow;
					break;
				case OperationalAlarmStatus.Normal:
					BackColor = Color.LightGreen;
					break;
				default:
					BackColor = Color.LightGray;
					break;
			}
			Invalidate();
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			e.Graphics.DrawRectangle(Pens.Black, 0, 0, Width - 1, Height - 1);
			TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor,
				TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.WordBreak);
		}
	}
}
