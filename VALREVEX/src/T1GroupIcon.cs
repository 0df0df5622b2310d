/*
 * Draws a ring as a draggable map icon: a small box with the ring's short name, a strip of tick
 * boxes, a label with the alias, and a three-row status grid coloured from alarm bits ORed over
 * the ring's nodes. RingIcon_Resize computes every font, rectangle and grid coordinate that
 * OnPaint and FillStatusGrid use, so it must run before the first paint. GetStatus decodes the
 * bits into m_AlarmStatus and the two SideInfo halves, and FillStatusGrid paints them either
 * inside OnPaint or on its own Graphics when RefreshStatus is called. Position edits go through
 * LocationX/LocationY, which mark the icon edited and raise OnInfoEdited, and SetChanges later
 * writes them to the ring.
 */
using System;
using System.Resources;
using System.Drawing;
using System.Drawing.Text;
using System.Windows.Forms;

using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;
using MapView;

namespace VALREVEX
{
    public class T1GroupIcon : Control, IMapIcon
    {
        /// <summary>
        /// Left margin in pixels for the label and grid; the right margin mirrors it in
        /// RingIcon_Resize.
        /// </summary>
        private const int m_GrW0 = 4;

        private IRing m_Ring;
        private NodeAlarmTypes m_AlarmStatus;
        private ResourceManager LocRM;


        /// <summary>
        /// Per-side flags decoded from the low and high 12-bit halves of the combined node status.
        /// </summary>
        private SideInfo m_LeftInfo, m_RightInfo;

        private byte m_RingNum;
        private ulong m_RingID;
        private string m_Text;
        /// <summary>
        /// Resource string "R" followed by the ring number; it is shown as the label when there is
        /// no alias.
        /// </summary>
        private string m_BriefText;
        private Point m_Center;
        private bool m_HasAlias;
        /// <summary>
        /// While set, RefreshInfo leaves the position alone so a drag in progress is not snapped
        /// back.
        /// </summary>
        private bool m_Dragging;
        private bool m_UnsoundStatus;
        private bool m_UnsoundInfo;
        int m_BoxTop, m_BriefHeight, m_BriefWidth;
        Rectangle m_LabelRect;
        RectangleF m_BriefRect;
        /// <summary>
        /// Row boundaries of the status grid, top to bottom: H1 is the grid top, H2 and H3 are the
        /// divider lines, and H4 is the bottom.
        /// </summary>
        int m_GrH1, m_GrH2, m_GrH3, m_GrH4;
        /// <summary>
        /// Column boundaries: W1 to W3 split the left side, W4 to W6 mirror them on the right, and
        /// W7 is the right edge.
        /// </summary>
        int m_GrW1, m_GrW2, m_GrW3, m_GrW4, m_GrW5, m_GrW6, m_GrW7;
        /// <summary>
        /// Whole grid area, plus the two middle cells between W3 and W4 (top row and middle row)
        /// that show the overall alarm colour.
        /// </summary>
        Rectangle m_GridRect, m_MajorRect, m_MinorRect;

        /// <summary>
        /// Set whenever LocationX/LocationY change value, and cleared only by a successful
        /// SetChanges or by the constructor.
        /// </summary>
        private bool m_IsEdited;
        private int m_LocationX;
        private int m_LocationY;

        public EventHandler OnInfoEdited;

        StringFormat m_StrFormat;
        Font m_Font;
        Font m_BriefFont;

        /// <summary>
        /// Throws on a null ring. m_BriefText is set before Text because the Text setter falls back
        /// to it. The Resize handler is attached before Size is assigned, so the layout fields
        /// exist before any paint. The position is loaded through the fields rather than the
        /// LocationX/LocationY setters, so construction neither marks the icon edited nor raises
        /// OnInfoEdited.
        /// </summary>
        public T1GroupIcon(IRing ring)
        {
            if (ring == null)
            {
                throw new Exception("Ring object is not defined");
            }

            LocRM = new ResourceManager("VALREVEX.strings", typeof(T1GroupIcon).Assembly);

            m_Ring = ring;
            m_RingNum = m_Ring.RingNo();
            m_RingID = m_Ring.ID;
            m_BriefText = LocRM.GetString("R") + m_RingNum;
            this.Text = ((IPhysicalEntity)ring).Alias;
            this.BackColor = Color.Ivory;

            m_StrFormat = new StringFormat(StringFormatFlags.NoWrap);
            m_StrFormat.Alignment = StringAlignment.Center;

            GetStatus();

            this.Resize += new EventHandler(RingIcon_Resize);
            this.Size = new Size(90, 54);

            this.Move += new EventHandler(RingIcon_Move);

            m_LocationX = ring.SysX;
            m_LocationY = ring.SysY;
            this.Location = new Point(LocationX, LocationY);
            m_IsEdited = false;
        }

        protected override void Dispose(bool disposing)
        {
            if (m_Font != null)
                m_Font.Dispose();

            if (m_BriefFont != null)
                m_BriefFont.Dispose();

            if (m_StrFormat != null)
                m_StrFormat.Dispose();

            base.Dispose(disposing);
        }

        public IRing Ring { get { return m_Ring; } }

        public byte RingNum { get { return m_RingNum; } }

        public ulong RingID { get { return m_RingID; } }

        public override string Text
        {
            get { return m_Text; }
            set
            {
                // Null or whitespace-only values count as no alias. For example, "  North "
                // becomes "North", while "   " shows the brief text instead.
                m_HasAlias = value != null && value.Trim() != "";
                m_Text = m_HasAlias ? value.Trim() : m_BriefText;
                Invalidate();
            }
        }

        public string ToolTip
        {
            get
            {
                // With an alias the tooltip shows both names, such as the alias followed by the
                // brief text in parentheses; without one, it shows the brief text alone.
                if (m_HasAlias) return m_Text + " (" + m_BriefText + ")"; else return m_Text;
            }
        }

        public Point Center { get { return m_Center; } }

        public bool Dragging
        {
            get { return m_Dragging; }
            set { m_Dragging = value; }
        }

        public bool UnsoundStatus
        {
            get { return m_UnsoundStatus; }
            set { m_UnsoundStatus = value; }
        }

        public bool UnsoundInfo
        {
            get { return m_UnsoundInfo; }
            set { m_UnsoundInfo = value; }
        }

        /// <summary>
        /// Recomputes the alarm state and repaints the grid immediately, using a Graphics it
        /// creates itself, without invalidating the whole control.
        /// </summary>
        public void RefreshStatus()
        {
            GetStatus();
            FillStatusGrid(null);
            m_UnsoundStatus = false;
        }

        /// <summary>
        /// Reloads the position from the ring only when not dragging and not holding unsaved edits.
        /// The alias is reloaded in every case, including while dragging.
        /// </summary>
        public void RefreshInfo()
        {
            if (!m_Dragging)
            {
                if (m_Ring == null) return;
                if (IsEdited) return;
                m_LocationX = m_Ring.SysX;
                m_LocationY = m_Ring.SysY;
                this.Location = new Point(LocationX, LocationY);
            }
            Text = ((IPhysicalEntity)m_Ring).Alias;
            m_UnsoundInfo = false;
        }

        public int LocationX
        {
            get { return m_LocationX; }
            set
            {
                // The event fires only on an actual change, so assigning the same value neither
                // marks the icon edited nor notifies listeners.
                if (m_LocationX != value)
                {
                    m_LocationX = value;
                    m_IsEdited = true;
                    if (OnInfoEdited != null)
                        OnInfoEdited(this, null);
                }
            }
        }

        public int LocationY
        {
            get { return m_LocationY; }
            set
            {
                if (m_LocationY != value)
                {
                    m_IsEdited = true;

                    m_LocationY = value;
                    if (OnInfoEdited != null)
                        OnInfoEdited(this, null);
                }
            }
        }

        public bool IsEdited { get { return m_IsEdited; } }

        /// <summary>
        /// Pushes the edited position to the ring. If SetPositions throws, the exception is
        /// swallowed and IsEdited stays true, so the change remains pending.
        /// </summary>
        public void SetChanges()
        {
            try
            {
                if (Ring != null)
                {

                    Ring.SetPositions(LocationX, LocationY);
                    m_IsEdited = false;
                }
            }
            catch
            {
            }
        }

        /// <summary>
        /// Converts the on-screen location to map coordinates by subtracting the scroll offset; for
        /// example, Location.X 150 with scroll X 30 stores 120. The short cast keeps the low 16
        /// bits, so results outside -32768..32767 wrap around.
        /// </summary>
        public void SavePosition(Point ScrollPosition)
        {
            if (m_Ring == null) return;

            LocationX = (short)(Location.X - ScrollPosition.X);
            LocationY = (short)(Location.Y - ScrollPosition.Y);
        }

        public NodeAlarmTypes AlarmStatus { get { return m_AlarmStatus; } }

        protected override void OnPaintBackground(PaintEventArgs pe)
        {
            pe.Graphics.FillRectangle(System.Drawing.Brushes.Ivory, pe.ClipRectangle);
        }

        protected override void OnPaint(PaintEventArgs pe)
        {
            try
            {
                // The brief text is drawn only when there is an alias, because otherwise the label
                // below already shows it.
                DrawBox3D(pe.Graphics, 0, 0, m_BriefWidth, m_BriefHeight);
                if (m_HasAlias)
                    pe.Graphics.DrawString(m_BriefText, m_BriefFont, System.Drawing.Brushes.Black, m_BriefRect, m_StrFormat);

                // Tick boxes 8 px wide with 2 px gaps are laid out from the right edge leftwards,
                // and the last one stretches to end flush at GrXMax. At width 90 with m_BriefWidth
                // 30, boxes go at 82, 72, 62, 52 and 42, and a final box spans 32 to 40.
                int GrW = 8;
                int GrH = m_BriefHeight - 1;
                int GrX = Width - GrW;
                int GrXMax = m_BriefWidth + 2;
                int TestX = GrXMax + GrW + 2;
                while (GrX >= GrXMax)
                {
                    if (GrX < TestX)
                    {
                        DrawBox3D(pe.Graphics, GrXMax, 0, GrX - GrXMax + GrW, GrH);
                        break;
                    }
                    DrawBox3D(pe.Graphics, GrX, 0, GrW, GrH);
                    GrX -= GrW + 2;
                }
                DrawBox3D(pe.Graphics, 0, m_BoxTop, Width, Height - m_BoxTop);
                ControlPaint.DrawBorder3D(pe.Graphics, m_LabelRect, Border3DStyle.SunkenOuter);
                pe.Graphics.DrawString(m_Text, m_Font, System.Drawing.Brushes.Black, m_LabelRect, m_StrFormat);

                FillStatusGrid(pe.Graphics);
            }
            catch
            {
            }
        }

        private static void DrawBox3D(Graphics G, int x, int y, int width, int height)
        {
            G.FillRectangle(SystemBrushes.Control, x, y, width, height);
            ControlPaint.DrawBorder3D(G, x, y, width, height, Border3DStyle.RaisedOuter);
        }

        /// <summary>
        /// NeedDispose stays true when OnPaint passes its Graphics; in that case the cell
        /// background was just filled by DrawBox3D, so unset cells need no erasing. When G is null,
        /// a Graphics is created, NeedDispose becomes false, unset cells are erased to the control
        /// colour over the old picture, and the Graphics is disposed in finally.
        /// </summary>
        private void FillStatusGrid(Graphics G)
        {
            bool NeedDispose = true;

            try
            {
                if (G == null)
                {
                    G = CreateGraphics();
                    NeedDispose = false;
                }
                bool BmpRefreshed = false;
                // None, ConfigError and EquipReplaced leave the grid plain, and SevereError paints
                // it all red; these four set BmpRefreshed, so the per-side cells are skipped. The
                // other listed states colour only the two middle rectangles, then fall through to
                // the per-side cells.
                switch (m_AlarmStatus)
                {
                    case NodeAlarmTypes.None:
                    case NodeAlarmTypes.ConfigError:
                    case NodeAlarmTypes.EquipReplaced:
                        if (!NeedDispose)
                        {
                            G.FillRectangle(SystemBrushes.Control, m_GridRect);
                        }
                        DrawStatusGrid(G);
                        BmpRefreshed = true;
                        break;

                    case NodeAlarmTypes.SevereError:
                        G.FillRectangle(System.Drawing.Brushes.Red, m_GridRect);
                        DrawStatusGrid(G);
                        BmpRefreshed = true;
                        break;

                    case NodeAlarmTypes.MinorError:
                        if (!NeedDispose)
                        {
                            G.FillRectangle(SystemBrushes.Control, m_MajorRect);
                            G.FillRectangle(SystemBrushes.Control, m_MinorRect);
                        }
                        break;

                    case NodeAlarmTypes.BothError:
                        G.FillRectangle(System.Drawing.Brushes.Red, m_MajorRect);
                        G.FillRectangle(System.Drawing.Brushes.Red, m_MinorRect);
                        break;

                    case NodeAlarmTypes.MajorError:
                        if (!NeedDispose)
                        {
                            G.FillRectangle(SystemBrushes.Control, m_MajorRect);
                        }
                        G.FillRectangle(System.Drawing.Brushes.Red, m_MinorRect);
                        break;

                    case NodeAlarmTypes.Warning:
                        if (!NeedDispose)
                        {
                            G.FillRectangle(SystemBrushes.Control, m_MajorRect);
                        }
                        G.FillRectangle(System.Drawing.Brushes.Yellow, m_MinorRect);
                        break;
                }
                if (!BmpRefreshed)
                {

                    // Left-side cells for the first row, inset one pixel past each column line. At
                    // height 54 these are (4,36,5,5), (10,36,4,5) and (15,36,19,5).
                    Rectangle R1 = new Rectangle(4, m_GrH1, m_GrW1 - 4, m_GrH2 - m_GrH1);
                    Rectangle R2 = new Rectangle(m_GrW1 + 1, m_GrH1, m_GrW2 - m_GrW1 - 1, R1.Height);
                    Rectangle R3 = new Rectangle(m_GrW2 + 1, m_GrH1, m_GrW3 - m_GrW2 - 1, R1.Height);

                    // Colour rules that repeat for every row: a test flag gives blue, an RDI flag
                    // gives yellow, and the alarm cell is red when set and lime otherwise. The
                    // alarm cell is therefore always painted and never needs erasing.
                    if (m_LeftInfo.JTest)
                        G.FillRectangle(System.Drawing.Brushes.Blue, R1);
                    else  if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R1);

                    if (m_LeftInfo.JRdi)
                        G.FillRectangle(System.Drawing.Brushes.Yellow, R2);
                    else  if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R2);

                    if (m_LeftInfo.JAlarm)
                        G.FillRectangle(System.Drawing.Brushes.Red, R3);
                    else
                        G.FillRectangle(System.Drawing.Brushes.Lime, R3);

                    // Moves the cells down to the second row, below the divider at m_GrH2, and
                    // shortens them by the one pixel that the line occupies.
                    R1.Offset(0, R1.Height + 1);
                    R1.Height -= 1;
                    R2.Offset(0, R2.Height + 1);
                    R2.Height -= 1;
                    R3.Offset(0, R3.Height + 1);
                    R3.Height -= 1;

                    if (m_LeftInfo.VTest)
                        G.FillRectangle(System.Drawing.Brushes.Blue, R1);
                    else if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R1);

                    if (m_LeftInfo.VRdi)
                        G.FillRectangle(System.Drawing.Brushes.Yellow, R2);
                    else  if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R2);

                    // The two-bit V alarm turns the cell red for either LOS or Fail.
                    if (m_LeftInfo.VAlarm == NodeSideAlarmTypes.LOS)
                        G.FillRectangle(System.Drawing.Brushes.Red, R3);
                    else if (m_LeftInfo.VAlarm == NodeSideAlarmTypes.Fail)
                        G.FillRectangle(System.Drawing.Brushes.Red, R3);
                    else
                        G.FillRectangle(System.Drawing.Brushes.Lime, R3);

                    // Third row: R1 and R3 return to full height just below m_GrH3. This row has
                    // no RDI cell, so R2 is only resized and stays unused here.
                    R1.Height += 1;
                    R1.Offset(0, R1.Height);
                    R2.Height += 1;
                    R3.Height += 1;
                    R3.Offset(0, R3.Height);

                    if (m_LeftInfo.ChTest)
                        G.FillRectangle(System.Drawing.Brushes.Blue, R1);
                    else  if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R1);

                    if (m_LeftInfo.ChAlarm)
                        G.FillRectangle(System.Drawing.Brushes.Red, R3);
                    else
                        G.FillRectangle(System.Drawing.Brushes.Lime, R3);

                    // Right side mirrors the left: R1 (test) takes the outermost column after W6,
                    // R2 the column after W5, and R3 the wide column after W4. Widths carry over,
                    // so the right cells have the same sizes as the left ones.
                    R1.X = m_GrW6 + 1;
                    R1.Y = m_GrH1;

                    R2.X = m_GrW5 + 1;
                    R2.Y = m_GrH1;

                    R3.X = m_GrW4 + 1;
                    R3.Y = m_GrH1;

                    if (m_RightInfo.JTest)
                        G.FillRectangle(System.Drawing.Brushes.Blue, R1);
                    else  if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R1);

                    if (m_RightInfo.JRdi)
                        G.FillRectangle(System.Drawing.Brushes.Yellow, R2);
                    else  if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R2);

                    if (m_RightInfo.JAlarm)
                        G.FillRectangle(System.Drawing.Brushes.Red, R3);
                    else
                        G.FillRectangle(System.Drawing.Brushes.Lime, R3);

                    R1.Offset(0, R1.Height + 1);
                    R1.Height -= 1;
                    R2.Offset(0, R2.Height + 1);
                    R2.Height -= 1;
                    R3.Offset(0, R3.Height + 1);
                    R3.Height -= 1;

                    if (m_RightInfo.VTest)
                        G.FillRectangle(System.Drawing.Brushes.Blue, R1);
                    else if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R1);

                    if (m_RightInfo.VRdi)
                        G.FillRectangle(System.Drawing.Brushes.Yellow, R2);
                    else  if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R2);

                    if (m_RightInfo.VAlarm == NodeSideAlarmTypes.LOS)
                        G.FillRectangle(System.Drawing.Brushes.Red, R3);
                    else if (m_RightInfo.VAlarm == NodeSideAlarmTypes.Fail)
                        G.FillRectangle(System.Drawing.Brushes.Red, R3);
                    else
                        G.FillRectangle(System.Drawing.Brushes.Lime, R3);

                    R1.Height += 1;
                    R1.Offset(0, R1.Height);
                    R3.Height += 1;
                    R3.Offset(0, R3.Height);

                    if (m_RightInfo.ChTest)
                        G.FillRectangle(System.Drawing.Brushes.Blue, R1);
                    else   if (!NeedDispose)
                        G.FillRectangle(SystemBrushes.Control, R1);

                    if (m_RightInfo.ChAlarm)
                        G.FillRectangle(System.Drawing.Brushes.Red, R3);
                    else
                        G.FillRectangle(System.Drawing.Brushes.Lime, R3);

                    // Cells stop one pixel short of every line, so a repaint on its own Graphics
                    // leaves the lines intact. Only the OnPaint path draws them, after the cells.
                    if (NeedDispose)
                    {
                        DrawStatusGrid(G);
                    }
                }
            }
            catch
            {
            }
            finally
            {
                if (!NeedDispose)
                    G.Dispose();
            }
        }

        /// <summary>
        /// Two horizontal lines split the grid into three rows, and six vertical lines split it
        /// into three left columns, a middle block and three right columns.
        /// </summary>
        private void DrawStatusGrid(Graphics G)
        {
            G.DrawLine(System.Drawing.Pens.Black, 4, m_GrH2, m_GrW7, m_GrH2);
            G.DrawLine(System.Drawing.Pens.Black, 4, m_GrH3, m_GrW7, m_GrH3);
            G.DrawLine(System.Drawing.Pens.Black, m_GrW1, m_GrH1, m_GrW1, m_GrH4);
            G.DrawLine(System.Drawing.Pens.Black, m_GrW2, m_GrH1, m_GrW2, m_GrH4);
            G.DrawLine(System.Drawing.Pens.Black, m_GrW3, m_GrH1, m_GrW3, m_GrH4);
            G.DrawLine(System.Drawing.Pens.Black, m_GrW4, m_GrH1, m_GrW4, m_GrH4);
            G.DrawLine(System.Drawing.Pens.Black, m_GrW5, m_GrH1, m_GrW5, m_GrH4);
            G.DrawLine(System.Drawing.Pens.Black, m_GrW6, m_GrH1, m_GrW6, m_GrH4);
        }

        /// <summary>
        /// Recomputes the layout from the current size, creating new fonts each time. Worked for
        /// the 90x54 default size: m_BoxTop starts at 13, giving a brief box of 30x12. H is
        /// (54-13-8)/2 = 16, and m_BoxTop is recalculated to 14. The label is (4,17,81,16) with a
        /// font of 11 px. The grid rows run from 36 to 51 in steps of 5, and the columns are 9, 14,
        /// 34 | 55, 75, 80, 85.
        /// </summary>
        private void RingIcon_Resize(object sender, EventArgs e)
        {
            m_Center = new Point(Left + Width / 2, Top + Height / 2);

            m_BoxTop = Height / 3 - 5;
            m_BriefHeight = m_BoxTop - 1;
            m_BriefWidth = m_BoxTop * 2 + 4;
            m_BriefFont = new Font("Tahoma", (float)(m_BriefHeight * 0.78), GraphicsUnit.Pixel);
            m_BriefRect = new RectangleF(0, 0, m_BriefWidth, m_BriefHeight);
            int H = (Height - m_BoxTop - 8) / 2;
            m_BoxTop = Height - H * 2 - 8;
            float fW = (int)(H * 0.70);

            int LblTop = m_BoxTop + 3;
            int LblBottom = LblTop + H;
            int LblRight = Width - m_GrW0 - 1;
            m_Font = new Font("Tahoma", fW, GraphicsUnit.Pixel);

            m_LabelRect = new Rectangle(m_GrW0, LblTop, LblRight - m_GrW0, LblBottom - LblTop);

            int GrDim = H / 3;

            m_GrH1 = LblBottom + 3;
            m_GrH2 = m_GrH1 + GrDim;
            m_GrH3 = m_GrH2 + GrDim;
            m_GrH4 = m_GrH3 + GrDim;

            // A sixteenth of the usable width sets each narrow column (5 px at the default width),
            // and the wide alarm columns are four of those (20 px).
            int GrDim1 = (LblRight - m_GrW0) / 16;
            int GrDim2 = GrDim1 * 4;

            m_GrW1 = m_GrW0 + GrDim1;
            m_GrW2 = m_GrW1 + GrDim1;
            m_GrW3 = m_GrW2 + GrDim2;

            m_GrW7 = LblRight;
            m_GrW6 = LblRight - GrDim1;
            m_GrW5 = m_GrW6 - GrDim1;
            m_GrW4 = m_GrW5 - GrDim2;

            m_GridRect = new Rectangle(m_GrW0, m_GrH1, m_GrW7 - m_GrW0 + 1, m_GrH4 - m_GrH1 + 1);

            m_MajorRect = new Rectangle(m_GrW3 + 1, m_GrH1, m_GrW4 - m_GrW3 - 1, m_GrH2 - m_GrH1);

            m_MinorRect = new Rectangle(m_GrW3 + 1, m_GrH2 + 1, m_GrW4 - m_GrW3 - 1, m_GrH3 - m_GrH2 - 1);
        }

        private void RingIcon_Move(object sender, EventArgs e)
        {
            m_Center = new Point(Left + Width / 2, Top + Height / 2);
        }

        /// <summary>
        /// ORs LeftStatus across all non-null nodes. A zero result returns early as None, leaving
        /// the side flags from the previous status in place; that state skips the per-side cells
        /// anyway.
        /// </summary>
        private void GetStatus()
        {
            ulong Status = 0;

            var Nodes = m_Ring.Nodes();
            foreach (INode N in Nodes)
            {
                if (N != null)
                {
                    Status |= N.LeftStatus;
                }
            }
            if (Status == 0)
            {
                m_AlarmStatus = NodeAlarmTypes.None;
                return;
            }

            m_AlarmStatus = Static.GetAlarmStatus(Status);

            // Each 12-bit half uses the same layout: bits 0-1 are the RDI flags, bits 2-4 the test
            // flags, bit 5 the J alarm, bits 6-7 a two-bit V alarm value, bit 8 the channel alarm
            // and bits 9-11 the timing. For example, 0x41 sets JRdi and gives VAlarm 1.
            m_LeftInfo.JRdi = (Status & 0x1UL) != 0;
            m_LeftInfo.VRdi = (Status & 0x2UL) != 0;

            m_LeftInfo.JTest = (Status & 0x4UL) != 0;
            m_LeftInfo.VTest = (Status & 0x8UL) != 0;
            m_LeftInfo.ChTest = (Status & 0x10UL) != 0;

            m_LeftInfo.JAlarm = (Status & 0x20UL) != 0;
            m_LeftInfo.VAlarm = (NodeSideAlarmTypes)(int)((Status & 0xC0UL) >> 6);
            m_LeftInfo.ChAlarm = (Status & 0x100UL) != 0;
            m_LeftInfo.Timing = (TimingTypes)(int)((Status & 0xE00UL) >> 9);

            // The right side uses the same layout shifted up by 12 bits; for example, its V alarm
            // is read as (Status & 0xC0000) >> 18.
            m_RightInfo.JRdi = (Status & 0x1000UL) != 0;
            m_RightInfo.VRdi = (Status & 0x2000UL) != 0;

            m_RightInfo.JTest = (Status & 0x4000UL) != 0;
            m_RightInfo.VTest = (Status & 0x8000UL) != 0;
            m_RightInfo.ChTest = (Status & 0x10000UL) != 0;

            m_RightInfo.JAlarm = (Status & 0x20000UL) != 0;
            m_RightInfo.VAlarm = (NodeSideAlarmTypes)(int)((Status & 0xC0000UL) >> 18);
            m_RightInfo.ChAlarm = (Status & 0x100000UL) != 0;
            m_RightInfo.Timing = (TimingTypes)(int)((Status & 0xE00000UL) >> 21);

        }

    }
}
