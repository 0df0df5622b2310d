using System;
using System.ComponentModel;
using System.Windows.Forms;
// using Defs; (namespace exists nowhere; nothing from it is used)
using System.Drawing;

namespace VALREVEX
{
    /// <summary>
    /// GridBase Class
    /// </summary>
    public abstract class GridBase1 : Control
    {
        /// <summary>
        /// Enumerated type for custom colors
        /// </summary>
        public enum CustomColors
        {
            /// <summary>Column</summary>
            Column,
            /// <summary>Green</summary>
            Green,
            /// <summary>Red</summary>
            Red,
            /// <summary>Orange</summary>
            Orange,
            /// <summary>Yellow</summary>
            Yellow,
            /// <summary>Blue</summary>
            Blue,
            /// <summary>Cornsilk</summary>
            Cornsilk,
            /// <summary>Red text</summary>
            RedText,
            /// <summary>Green text</summary>
            GreenText,
            /// <summary>Blue text</summary>
            BlueText,
            /// <summary>Red bold text</summary>
            RedBoldText,
            /// <summary>Green bold text</summary>
            GreenBoldText,
            /// <summary>Blue bold text</summary>
            BlueBoldText,
            /// <summary>White smoke</summary>
            WhiteSmoke
        }
        /// <summary>
        /// Rectangle around the control
        /// </summary>
        protected Rectangle m_Rect;
        /// <summary>
        /// string format
        /// </summary>
        protected StringFormat m_StrFormat;
        /// <summary>
        /// Enable custom colors
        /// </summary>
        protected bool m_EnableCustomColors;

        /// <summary>
        /// Number of rows
        /// </summary>
        protected int m_NumberOfRows;

        /// <summary>
        /// Height for a row
        /// </summary>
        protected int m_ItemHeight;


        /// <summary>
        /// Constructor
        /// </summary>
        public GridBase1()
        {
            m_ItemHeight = 20;
            m_NumberOfRows = 1;
            // One pixel smaller than the control because DrawRectangle draws width + 1 pixels. In
            // the constructor this uses the default size, and the Resize handler keeps it current
            // afterwards.
            m_Rect = new Rectangle(0, 0, Width - 1, Height - 1);
            m_EnableCustomColors = false;
            // Centred both ways for cell text. The control owns it and disposes it.
            m_StrFormat = new StringFormat();
            m_StrFormat.Alignment = StringAlignment.Center;
            m_StrFormat.LineAlignment = StringAlignment.Center;

            //************************************************
            //Perform the entire drawing of the control in OnPaint method
            SetStyle(ControlStyles.DoubleBuffer, true);
            // Forces a full repaint on resize so layout that depends on the size is redrawn.
            SetStyle(ControlStyles.ResizeRedraw, true);
            // Together with UserPaint, this skips the separate background erase, and with double
            // buffering avoids flicker.
            SetStyle(ControlStyles.AllPaintingInWmPaint, true);
            SetStyle(ControlStyles.UserPaint, true);
            //************************************************

            //************************************************
            //need to make call to GridBase_Resize when the size
            //of the control changes.
            Resize += new EventHandler(GridBase_Resize);
            //************************************************
        }

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">Disposing.</param>
        protected override void Dispose(bool disposing)
        {
            if (m_StrFormat != null)
            {
                // Setting it to null lets a second Dispose call skip it.
                m_StrFormat.Dispose();
                m_StrFormat = null;
            }
            //Remove events.
            Resize -= new EventHandler(GridBase_Resize);

            base.Dispose(disposing);
        }
        #region Properties


        /// <summary>
        /// Height for a row
        /// </summary>
        [Category("Appearance"), DefaultValue(20), Description("")]
        public int ItemHeight
        {
            get { return m_ItemHeight; }
            set
            {
                if (m_ItemHeight != value)
                {
                    m_ItemHeight = value;
                    // A zero or negative height, or no rows, is stored but leaves the control size
                    // alone.
                    if ((m_ItemHeight > 0) && (m_NumberOfRows > 0))
                    {
                        // The extra pixel holds the bottom edge of m_Rect: 20 × 1 + 1 gives 21.
                        // Setting Height raises Resize, which recomputes m_Rect.
                        Height = m_ItemHeight * m_NumberOfRows + 1;
                    }
                }
            }
        }




        #endregion

        #region Methods



        /// <summary>
        /// Called every time user resizes the control.
        /// </summary>
        private void GridBase_Resize(object sender, System.EventArgs e)
        {
            try
            {
                m_Rect = new Rectangle(0, 0, Width - 1, Height - 1);
            }
            catch
            { }
        }
        /// <summary>
        /// Display a background color
        /// </summary>
        /// <param name="pe">paint event args</param>
        protected void PaintBackground(System.Windows.Forms.PaintEventArgs pe)
        {
            try
            {
                //Fill the background in the control color when disabled, otherwise in gainsboro.
                if (Enabled == false)
                {
                    // Only the invalidated area is filled.
                    pe.Graphics.FillRectangle(SystemBrushes.Control, pe.ClipRectangle);
                }
                else
                {
                    pe.Graphics.FillRectangle(Brushes.Gainsboro, pe.ClipRectangle);
                }
            }
            catch
            {
            }
        }
        /// <summary>
        /// determine row from Y co-ordinate
        /// </summary>
        /// <param name="Y">Y co-ordinate</param>
        protected int RowFromY(int Y)
        {
            // Guards the division. 0 is never a valid row number, and a negative ItemHeight is not
            // caught here.
            if (m_ItemHeight == 0) return 0;
            // Rows are numbered from 1 and the result is capped at m_NumberOfRows. With ItemHeight
            // 20, Y 0 to 19 give row 1 and Y 20 gives row 2. There is no lower bound, so a Y above
            // the control gives 0 or less.
            return System.Math.Min(m_NumberOfRows, (int)System.Math.Floor((float)Y / (float)m_ItemHeight) + 1);
        }
        /// <summary>
        /// determine background color based on custom color
        /// </summary>
        /// <param name="CustomColor">custom color</param>
        /// <returns>background brush</returns>
        protected System.Drawing.Brush BackBrush(CustomColors CustomColor)
        {
            // When custom colours are off, and for categories not listed, this falls through to
            // Gainsboro, the normal enabled background.
            if (m_EnableCustomColors)
            {
                switch (CustomColor)
                {
                    case CustomColors.Red:
                        return Brushes.Red;
                    case CustomColors.Orange:
                        return Brushes.Orange;
                    case CustomColors.Yellow:
                        return Brushes.Yellow;
                    case CustomColors.Green:
                        return Brushes.Lime;
                    case CustomColors.Blue:
                        return Brushes.LightSkyBlue;
                    case CustomColors.Cornsilk:
                        return Brushes.Cornsilk;
                    case CustomColors.WhiteSmoke:
                        return Brushes.WhiteSmoke;
                }
            }

            return Brushes.Gainsboro;
        }

        /// <summary>
        /// determine text color based on custom color
        /// </summary>
        /// <param name="CustomColor">custom color</param>
        /// <returns>foreground brush</returns>
        protected System.Drawing.Brush ForeBrush(CustomColors CustomColor)
        {
            if (m_EnableCustomColors)
            {
                // Bold and plain variants share a colour, so boldness has to come from elsewhere.
                // Any category not listed gets black text.
                switch (CustomColor)
                {
                    //red background - yellow text
                    case CustomColors.Red:
                        return Brushes.Yellow;
                    case CustomColors.Cornsilk:
                        return Brushes.Red;
                    case CustomColors.RedText:
                    case CustomColors.RedBoldText:
                        return Brushes.Red;
                    case CustomColors.GreenText:
                    case CustomColors.GreenBoldText:
                        return Brushes.DarkGreen;
                    case CustomColors.BlueText:
                    case CustomColors.BlueBoldText:
                        return Brushes.Blue;
                }
            }
            return Brushes.Black;
        }


        #endregion
    }
}
