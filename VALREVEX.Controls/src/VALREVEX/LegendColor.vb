' Draws a square color swatch filled with the control's ForeColor and outlined in black, with the
' control's Text beside it in black. The Resize handler computes the swatch rectangle and text
' position that OnPaint uses. The ForeColor override keeps the fill brush in step with the
' property.
Option Strict On
Option Explicit On
Option Infer Off

Imports VALREVEX.VALREVEX
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.VALREVEX
   Public Class LegendColor

      Private m_BoxRect As Rectangle
      Private m_TextPointF As PointF
      Private m_BoxBrush As SolidBrush

      Public Sub New()
         MyBase.New()

         ' The brush starts from the inherited ForeColor; the ForeColor override updates it on
         ' each change.
         m_BoxBrush = New SolidBrush(MyBase.ForeColor)
      End Sub

      Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
         Try
            MyBase.OnPaint(pe)
            pe.Graphics.FillRectangle(m_BoxBrush, m_BoxRect)
            pe.Graphics.DrawRectangle(Pens.Black, m_BoxRect)
            ' The text is always black; ForeColor only colors the swatch.
            pe.Graphics.DrawString(Text, Font, Brushes.Black, m_TextPointF)
         Catch
         End Try
      End Sub

      Public Overrides Property ForeColor() As Color
         Get
            Return MyBase.ForeColor
         End Get
         Set(ByVal Value As Color)
            MyBase.ForeColor = Value
            m_BoxBrush.Color = Value
         End Set
      End Property

      Private Sub LegendColor_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
         ' Example: a 15-pixel font in a 20-pixel-high control gives a 12 by 12 box at Y 5, with
         ' the text starting at X 22.
         m_BoxRect.Height = CInt(Me.Font.Height * 4 / 5)
         m_BoxRect.Width = m_BoxRect.Height
         m_BoxRect.X = 0
         m_BoxRect.Y = CInt(Height / 4)

         m_TextPointF.X = m_BoxRect.Width + 10
         m_TextPointF.Y = 0
      End Sub

   End Class
End Namespace
