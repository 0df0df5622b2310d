/*
 * Draws a grid column either as a stack of text rows held in CRow objects or, in block mode, as
 * one text filling the whole control. Index 0 of the row array is the block-mode row and indices 1
 * to NumberOfRows are the stacked rows, so the array holds one more entry than the row count. Each
 * CRow raises events when its text, colour or flags change, and the column answers by repainting
 * that row. Moving the mouse highlights a hovered row and reports it through SelectionChanged. A
 * mouse press records the row that the Copy menu item later copies, and tall rows are handled by
 * adding up each row's height multiplier.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
// using ValrevexTools; (namespace exists nowhere; nothing from it is used)

#pragma warning disable 169, 649

namespace VALREVEX {
	public class GridColumn1:GridBase1 {

		/// <summary>
		/// Carries the hovered row index: 0 in block mode, 1 or more for a stacked row, and -1 once
		/// the mouse leaves.
		/// </summary>
		public new event RowEventHandler SelectionChanged;
		public event RowEventHandler RowTextChanged;

			// Private members
		private System.Drawing.RectangleF m_BlockRect;
		private bool m_IsBlockMode;					// Determine mode: Block = single row; Not Block = multiple rows.
		private int m_SelectedRow;
		/// <summary>
		/// Set on mouse press and read by Copy_Click, so Copy acts on the row under the pointer
		/// when the menu was opened.
		/// </summary>
		private int m_LastClickedRow;
		/// <summary>
		/// When false, row positions use fixed slots of m_ItemHeight. It must be true whenever any
		/// row has a HeightMultiplier above 1, or hit tests and repaints land on the wrong rows.
		/// </summary>
		private bool m_RowsDifferInHeight;	// HeightMultiplier for one or more rows is greater than 1
		private CRow[] m_Rows;							// Array of Cr Row instances
		private System.Drawing.SolidBrush m_BrushSelReadOnly;
		private System.Drawing.SolidBrush m_BrushSelEdit;
		private System.Drawing.SolidBrush m_BrushSelected;


		public GridColumn1():base() {

			// Two entries cover the block row 0 and a single stacked row 1. NumberOfRows regrows
			// the array later.
			m_Rows = new CRow[2];
			m_Rows[0] = new CRow(0, "");
			m_Rows[0].RowTextChanged += new RowEventHandler(OnTextChanged);
			m_Rows[0].RowColorChanged += new RowEventHandler(RepaintRow);
			m_Rows[1] = new CRow(1, "");
			m_Rows[1].RowTextChanged += new RowEventHandler(OnTextChanged);
			m_Rows[1].RowColorChanged += new RowEventHandler(RepaintRow);

			m_IsBlockMode			= true;
			m_SelectedRow			= -1;
			m_LastClickedRow	= -1;

			m_IsBlockMode			= false;
			
			m_BrushSelected			= new SolidBrush(Color.Yellow);
			// Derives the read-only and edit highlight brushes from the yellow selection brush, so
			// it must run after m_BrushSelected exists.
			AdjustSelBrushes();

			Resize				+= new System.EventHandler(this.Column_Resize);
			MouseEnter			+= new System.EventHandler(this.Column_MouseEnter);
			MouseMove			+= new MouseEventHandler(this.Column_MouseMove);
			MouseLeave			+= new System.EventHandler(this.Column_MouseLeave);
			MouseDown			+= new MouseEventHandler(this.Column_MouseDown);
		}

		protected override void Dispose( bool disposing ) {

			Resize			-= new System.EventHandler(this.Column_Resize);
			MouseEnter	-= new System.EventHandler(this.Column_MouseEnter);
			MouseMove		-= new MouseEventHandler(this.Column_MouseMove);
			MouseLeave	-= new System.EventHandler(this.Column_MouseLeave);
			MouseDown		-= new MouseEventHandler(this.Column_MouseDown);

			if (m_Rows != null) {
				m_Rows[0].RowTextChanged -= new RowEventHandler(OnTextChanged);
				m_Rows[0].RowColorChanged -= new RowEventHandler(RepaintRow);
				m_Rows[1].RowTextChanged -= new RowEventHandler(OnTextChanged);
				m_Rows[1].RowColorChanged -= new RowEventHandler(RepaintRow);
				m_Rows = null;
			}

			if (m_BrushSelEdit != null) {
				m_BrushSelEdit.Dispose();
				m_BrushSelEdit = null;
			}
			if (m_BrushSelected != null) {
				m_BrushSelected.Dispose();
				m_BrushSelected = null;
			}
			if (m_BrushSelReadOnly != null) {
				m_BrushSelReadOnly.Dispose();
				m_BrushSelReadOnly = null;
			}
			if (ContextMenu != null) {
				ContextMenu.Dispose();
				ContextMenu = null;
			}

			base.Dispose(disposing);
		}

		[Category("Appearance")]
		[Description("")]
		[DefaultValue(1)]
		public int NumberOfRows {
			get { return m_NumberOfRows; }
			set {
				if (m_NumberOfRows != value) {
					m_NumberOfRows = value;
					// Zero or negative counts are clamped to one row.
					if (m_NumberOfRows <= 0)
						m_NumberOfRows = 1;

					// Keeps the surviving rows and their event wiring. For example, going from 1
					// to 3 rows makes a 4-entry array, copies entries 0 and 1, and creates rows 2
					// and 3 with the current base text. Going from 3 rows back to 1 copies entries
					// 0 and 1 only.
					CRow[] oldRows = m_Rows;
					m_Rows = new CRow[m_NumberOfRows + 1];
					for (int i=0; i <= Math.Min(m_NumberOfRows,(oldRows.Length-1)); ++i) {
						m_Rows[i] = oldRows[i];
					}
					for (int i=oldRows.Length; i <= m_NumberOfRows; ++i) {
						m_Rows[i] = new CRow(i, base.Text);
						m_Rows[i].RowTextChanged += new RowEventHandler(OnTextChanged);
						m_Rows[i].RowColorChanged += new RowEventHandler(RepaintRow);
					}
					// The height is only recalculated once an item height is known; the extra
					// pixel leaves room for the bottom border line.
					if (m_ItemHeight > 0) {
						Height = m_ItemHeight * m_NumberOfRows + 1;
						Invalidate();
					}
				}
			}
		}


		[Description("The color of the row when it is selected (the mouse is over this row).")]
		[DefaultValue(typeof(Color), "Yellow")]
		[Category("Appearance")]
		public System.Drawing.Color SelectedRowColor {
			// The read-only and edit highlight colours are derived from this brush, so changing it
			// goes through AdjustSelBrushes.
			get { return m_BrushSelected.Color; }
			set {
				if (!m_BrushSelected.Color.Equals(value)) {
					m_BrushSelected.Color = value;
					AdjustSelBrushes();
				}
			}
		}


		[Category("Appearance")]
		[DefaultValue(false)]
		[Description("")]
		public bool EnableCustomColors {
			get { return m_EnableCustomColors; }
			set {
				if (m_EnableCustomColors != value) {
					// When enabled, OnPaint fills any row whose colour differs from
					// CustomColors.Column instead of drawing plain text on the grey background.
					m_EnableCustomColors = value;
					Invalidate();
				}
			}
		}

		[DefaultValue(false)]
		[Category("Appearance")]
		[Description("")]
		public bool RowsDifferInHeight {
			get { return m_RowsDifferInHeight; }
			set {
				if (m_RowsDifferInHeight != value) {
					m_RowsDifferInHeight = value;
				}
			}
		}

		public override string Text {
			get {
				// In stacked mode with a hovered row, the getter returns that row's text;
				// otherwise it returns the control's own text.
				if (m_IsBlockMode || (m_SelectedRow < 0))
					return base.Text;
				return m_Rows[m_SelectedRow].Text;
			}
			set {
				if (base.Text != value) {
					base.Text = value;
					// Block mode only shows row 0. In stacked mode the text is copied into every
					// row, including row 0.
					if (m_IsBlockMode)
						m_Rows[0].Text = value;
					else {
						foreach (CRow row in m_Rows) {
							row.Text = value;
						}
					}
					Invalidate();
				}
			}
		}

		public bool BlockMode {
			get {return m_IsBlockMode;}
			set {
				if (m_IsBlockMode != value) {
					m_IsBlockMode		= value;
					// Only leaving block mode resizes the control to fit its rows. The hover
					// selection is cleared either way because its meaning differs between modes.
					if (!value)
						Height = m_ItemHeight*m_NumberOfRows + 1;
					m_SelectedRow		= -1;
					Invalidate();
				}
			}
		}

		public int SelectedRow {
			get {return m_SelectedRow;}
		}

		public int ClickedRow {
			get {return m_LastClickedRow;}
		}

		public CRow Row(int index) {
			// Valid indices run from 0 up to NumberOfRows; anything else gives null rather than an
			// exception.
			if ((index > -1) && (index <= m_Rows.GetUpperBound(0)))
				return m_Rows[index];
			return null;
		}

		public void CancelEdited() {
			foreach (CRow row in m_Rows) {
				row.Edited = false;
			}
		}

		public void CreateDefaultMenu() {
			this.ContextMenu = new ContextMenu();
			this.ContextMenu.MenuItems.Add(new MenuItem("Copy", new System.EventHandler(Copy_Click)));
		}

		public virtual void Reset() {
			foreach (CRow row in m_Rows) {
				// CRow.Reset changes its fields without raising events, so the whole control is
				// invalidated afterwards.
				row.Reset();
			}
			Invalidate();
		}

		public void ResetRows() {
			foreach (CRow row in m_Rows) {
				row.Reset();
			}
			Invalidate();
		}


		protected override void OnPaintBackground(PaintEventArgs pe) {
			try {
				if (!Enabled) {
					pe.Graphics.FillRectangle(SystemBrushes.Control, pe.ClipRectangle);
					return;
				}
				// In block mode, row 0's back brush fills the whole control, so hovering
				// highlights all of it.
				if (m_IsBlockMode) {
					pe.Graphics.FillRectangle(RowBackBrush(0), pe.ClipRectangle);
				}
				else {
					pe.Graphics.FillRectangle(Brushes.Gainsboro, pe.ClipRectangle);
				}
			} catch {}
		}

		protected override void OnPaint(PaintEventArgs pe) {
			try {
				if (!Enabled) {
					pe.Graphics.DrawString("-", this.Font, Brushes.Black, m_BlockRect, m_StrFormat);
					return;
				}
				if (m_IsBlockMode) {
					// Row 0's text is drawn across m_BlockRect, which is recalculated on every
					// resize.
					pe.Graphics.DrawString(m_Rows[0].Text, this.Font, RowForeBrush(0), m_BlockRect, m_StrFormat);
					return;
				}
				int y = 0;
				for (int row=1; row <= m_NumberOfRows; ++row) {
					if (row > 1)
						pe.Graphics.DrawLine(Pens.Black, 0, y, Width-1, y);

					// Edited rows and custom-coloured rows need a filled background; other rows
					// are drawn as plain text over the grey background.
					if (m_Rows[row].Edited || (m_EnableCustomColors && (m_Rows[row].Color != CustomColors.Column))) {
						RepaintAt(pe.Graphics, row, y);
					}
					else {
						pe.Graphics.DrawString(m_Rows[row].Text, this.Font, Brushes.Black, new RectangleF(0, y+1, Width, m_ItemHeight * m_Rows[row].HeightMultiplier), m_StrFormat);
					}
					y += m_ItemHeight * m_Rows[row].HeightMultiplier;
					// Skips the slots a tall row covers. For example, with item height 20 and row
					// 1 having a multiplier of 2, y becomes 40 and the loop goes on at row 3.
					row += (m_Rows[row].HeightMultiplier - 1);
				}
			} catch {
			} finally {
				try {
					// The border is drawn in finally so that it still appears if row drawing
					// throws part way through.
					pe.Graphics.DrawRectangle(Pens.Black, m_Rect);
				} catch {}
			}
		}

		private void RepaintRow(int Row) {
			try {
				// Row 0 fills the whole control in block mode, so a full invalidate is used.
				// Stacked rows are drawn at once through a temporary Graphics, and in block mode
				// their changes are not drawn.
				if (Row == 0)
					Invalidate();
				else if (!m_IsBlockMode) {
					Graphics g = CreateGraphics();
					// With equal heights, row r starts at (r-1) times the item height, so row 3 at
					// height 20 starts at y 40.
					RepaintAt(g, Row, m_RowsDifferInHeight ? GetYFromRow(Row) : ((Row-1) * m_ItemHeight));
					g.Dispose();
				}
			} catch {}
		}

		private void RepaintAt(Graphics G, int Row, int Y) {
			try {
				// The fill is inset by one pixel on each side so that the border and separator
				// lines stay visible.
				G.FillRectangle(RowBackBrush(Row), new Rectangle(1, Y+1, Width-2, m_ItemHeight * m_Rows[Row].HeightMultiplier - 1));
				G.DrawString(m_Rows[Row].Text, this.Font, RowForeBrush(Row), new RectangleF(0, Y+1, Width, m_ItemHeight * m_Rows[Row].HeightMultiplier), m_StrFormat);
			} catch {}
		}


		private void Column_Resize(object sender, System.EventArgs e) {
			try {
				m_BlockRect = new RectangleF(0, 0, Width-1, Height-1);
				Invalidate();
			} catch {}
		}

		private void Column_MouseEnter(object sender, System.EventArgs e) {
			try {
				if (Enabled && m_IsBlockMode) {
					m_SelectedRow = 0;
					Invalidate();
					if (SelectionChanged != null)
						SelectionChanged(m_SelectedRow);
				}
			} catch {}
		}

		private void Column_MouseMove(object sender, MouseEventArgs e) {
			try {
				if (!Enabled)
					return;
				if (m_IsBlockMode) {
					if (m_SelectedRow != 0) {
						m_SelectedRow = 0;
						Invalidate();
						if (SelectionChanged != null)
							SelectionChanged(m_SelectedRow);
					}
				}
				else {
					// A result of 0 means no row was hit; RepaintRow(0) then invalidates the whole
					// control.
					int row			= (m_RowsDifferInHeight ? RowFromHeight(e.Y) : RowFromY(e.Y));

					if (row != m_SelectedRow) {
						int oldRow		= m_SelectedRow;
						m_SelectedRow	= row;

						// Removes the highlight from the row that was hovered before. Passing -1
						// or 0 would either do nothing or repaint everything.
						if (oldRow > 0)
							RepaintRow(oldRow);

						RepaintRow(row);
						if (SelectionChanged != null)
							SelectionChanged(m_SelectedRow);
					}
				}
			} catch {}
		}

		private void Column_MouseLeave(object sender, System.EventArgs e) {
			try {
				if (!Enabled)
					return;
				if (m_IsBlockMode) {
					if (m_SelectedRow != -1) {

						m_SelectedRow		= -1;
						Invalidate();
					}
				}
				else {
					int oldRow			= m_SelectedRow;
					m_SelectedRow = -1;

					if (oldRow > 0)
						RepaintRow(oldRow);
				}
				// Raised with -1 even in block mode when no row was selected.
				if (SelectionChanged != null)
					SelectionChanged(-1);
			} catch {}
		}

		private void Column_MouseDown(object sender, MouseEventArgs e) {
			try {
				if (!Enabled)
					return;
				m_LastClickedRow = (m_RowsDifferInHeight ? RowFromHeight(e.Y) : RowFromY(e.Y));
			} catch {}
		}

		private void Copy_Click(object sender, System.EventArgs e) {
			if (m_IsBlockMode) {
				Clipboard.SetDataObject(base.Text);
				return;
			}
			// With no recorded press, an empty string is copied.
			if (m_LastClickedRow < 0) {
				Clipboard.SetDataObject("");
				return;
			}
			Clipboard.SetDataObject(m_Rows[m_LastClickedRow].Text);
		}

		/// <summary>
		/// Forwards a row's change to listeners before repainting that row.
		/// </summary>
		private void OnTextChanged(int Row) {
			try {
				if (RowTextChanged != null)
					RowTextChanged(Row);
				RepaintRow(Row);
			} catch {}
		}

		// Private methods
		private System.Drawing.Brush RowBackBrush(int Row) {
			// For the hovered row, read-only takes priority over edited, which takes priority over
			// the plain selection colour.
			if (m_SelectedRow == Row)
				if (m_Rows[Row].ReadOnly)
					return m_BrushSelReadOnly;
				else if (m_Rows[Row].Edited)
					return m_BrushSelEdit;
				else
					return m_BrushSelected;
			// An edited row that is not hovered always gets Wheat, whatever its custom colour.
			if (m_Rows[Row].Edited)
				return Brushes.Wheat;
			return BackBrush(m_Rows[Row].Color);
		}

		private System.Drawing.Brush RowForeBrush(int Row) {
			if (m_SelectedRow == Row)
				return Brushes.Black;
			if (m_Rows[Row].Edited)
				return Brushes.Black;
			return ForeBrush(m_Rows[Row].Color);
		}

		private void AdjustSelBrushes() {
			Color selCol = ControlPaint.Light(m_BrushSelected.Color, 1.72F);
			if (m_BrushSelReadOnly == null)
				m_BrushSelReadOnly = new SolidBrush(selCol);
			else
				m_BrushSelReadOnly.Color = selCol;

			byte[] bytesSel;
			byte[] bytesWheat;
			Color mixedCol;

			// With the default yellow (255,255,0) and Wheat (245,222,179), integer halving gives
			// 127+122, 127+111 and 0+89, which makes the edit colour (249,238,89).
			bytesSel	 = BitConverter.GetBytes(m_BrushSelected.Color.ToArgb());
			bytesWheat = BitConverter.GetBytes(Color.Wheat.ToArgb());
			// Bytes 0 to 2 are the colour channels of the ARGB value in little-endian order and
			// byte 3 is alpha, so alpha keeps the selected colour's value. Each channel halves
			// before adding, so the sum can never pass 255.
			for (int i=0; i <= 2; ++i) {
				bytesSel[i] = (byte)((bytesSel[i]/2)+(bytesWheat[i]/2));
			}
			mixedCol	= Color.FromArgb(BitConverter.ToInt32(bytesSel,0));
			if (m_BrushSelEdit == null)
				m_BrushSelEdit = new SolidBrush(mixedCol);
			else
				m_BrushSelEdit.Color = mixedCol;
		}

		/// <summary>
		/// Returns the top pixel of a row by adding the heights of the rows before it, stepping
		/// over the slots that tall rows cover. For example, at height 20, if row 1 has a
		/// multiplier of 2, GetYFromRow(3) returns 40.
		/// </summary>
		private int GetYFromRow(int Row) {
			int Y = 0;
			try {
				if (Row < 2)
					return 0;
				for (int r= 1; r < Row; ++r) {
					Y += (m_ItemHeight * m_Rows[r].HeightMultiplier);
					r += (m_Rows[r].HeightMultiplier-1);
				}
			} catch {}
			return Y;
		}

		/// <summary>
		/// Finds the row whose span (oldY, y] contains Y. With item height 20 and row 1 having a
		/// multiplier of 2, a Y of 25 falls in (0,40] and gives row 1. The lower bound is
		/// exclusive, so Y 0 is handled separately. A result of 0 means no row was hit.
		/// </summary>
		private int RowFromHeight(int Y) {
			try {
				if (m_ItemHeight == 0)
					return 0;

				if (Y == 0)
					return 1;

				int y = 0;
				int oldY = 0;
				for (int r= 1; r <= m_NumberOfRows; ++r) {
					oldY = y;
					y += (m_ItemHeight * m_Rows[r].HeightMultiplier);
					if ((Y > oldY) && (Y <= y))
						return r;
					r += (m_Rows[r].HeightMultiplier-1);
				}
			} catch {}
			return 0;
		}

	}

	public class CRow {

		public event RowEventHandler RowTextChanged;
		public event RowEventHandler RowColorChanged;

		// Private members
		private int m_Index;
		private string m_Text;
		private bool m_ReadOnly;
		private bool m_ShowDash;
		private bool m_Hidden;
		/// <summary>
		/// The number of item-height slots the row covers; the column skips the row indices under
		/// those extra slots.
		/// </summary>
		private int m_HeightMultiplier;
		private bool m_Edited;
		private GridBase1.CustomColors m_Color;


		public CRow(int index, string text) {
			m_Index						= index;
			m_Text						= text;
			m_Edited					= false;
			m_ReadOnly				= false;
			m_ShowDash				= false;
			m_Hidden					= false;
			m_HeightMultiplier	= 1;
			m_Color						= GridBase1.CustomColors.Column;
		}

		public string Text {
			get {
				return m_Text;
			}
			set {
				if (m_Text != value) {
					// While the dash flag is set, any new text is stored as a single dash instead.
					if (m_ShowDash)
						m_Text = "-";
					else
						m_Text = value;

					if (RowTextChanged != null)
						RowTextChanged(m_Index);
				}
			}
		}

		public bool Edited {
			get {return m_Edited;}
			set {
				// Read-only rows ignore changes to the edited flag. A change raises both events,
				// because edited rows are drawn with a different brush.
				if (!m_ReadOnly && (m_Edited != value)) {
					m_Edited = value;

					if (RowTextChanged != null)
						RowTextChanged(m_Index);
					if (RowColorChanged != null)
						RowColorChanged(m_Index);
				}
			}
		}

		public bool ReadOnly {
			get {return m_ReadOnly;}
			set {
				if (m_ReadOnly != value) {
					if (!value)
						Edited = false;
					m_ReadOnly = value;
				}
			}
		}

		public bool Hidden {
			get {return m_Hidden;}
			set {
				if (m_Hidden != value) {
					m_Hidden = value;
					if (RowTextChanged != null)
						RowTextChanged(m_Index);
					if (RowColorChanged != null)
						RowColorChanged(m_Index);
				}
			}
		}

		public int HeightMultiplier {
			get { return m_HeightMultiplier; }
			set {
				if (m_HeightMultiplier != value) {
					m_HeightMultiplier = value;
					if (RowTextChanged != null)
						RowTextChanged(m_Index);
					if (RowColorChanged != null)
						RowColorChanged(m_Index);
				}
			}
		}


		public GridBase1.CustomColors Color {
			get {
				return m_Color;
			}
			set {
				if (m_Color != value) {
					m_Color = value;
					// Edited rows are painted Wheat whatever their colour, so a colour change only
					// needs a repaint when the row is not edited.
					if (!m_Edited) {
						if (RowColorChanged != null)
							RowColorChanged(m_Index);
					}
				}
			}
		}


		/// <summary>
		/// Restores the defaults and sets the text to null, without raising any events; the caller
		/// must repaint.
		/// </summary>
		public void Reset() {
			m_Text			= null;
			m_Edited		= false;
			m_ReadOnly	= false;
			m_ShowDash	= false;
			m_Color			= GridBase1.CustomColors.Column;
		}
	}

}
