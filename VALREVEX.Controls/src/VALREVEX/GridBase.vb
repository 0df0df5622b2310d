' Provides the base control for grid columns: the row count, row height, string format and
' custom-colors switch that derived controls read while painting. It also maps CustomColors values
' to background and text brushes. Setting ItemHeight resizes the control to ItemHeight × rows + 1
' pixels once both values are positive.
Imports VALREVEX.VALREVEX
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Namespace Global.VALREVEX
Public MustInherit Class GridBase
  Inherits Control

#Region "Members"

  Protected m_Rect As Rectangle
  Protected m_EnableCustomColors As Boolean
  Protected m_NumberOfRows As Integer
  Protected m_ItemHeight As Integer
  Protected m_StrFormat As StringFormat

#End Region

#Region "Properties"

  ''' <summary>
  ''' Column (0) is the value every newly allocated color array entry holds, and both brush lookups
  ''' treat it as plain.
  ''' </summary>
  Public Enum CustomColors
    Column = 0
    Green = 1
    Red = 2
    Orange = 3
    Yellow = 4
    Blue = 5
    Cornsilk = 6
    RedText = 7
    GreenText = 8
    BlueText = 9
    RedBoldText = 10
    GreenBoldText = 11
    BlueBoldText = 12
    WhiteSmoke = 13
  End Enum
#End Region

  Protected Overrides Sub Dispose(disposing As Boolean)
    If (m_StrFormat IsNot Nothing) Then
      m_StrFormat.Dispose()
      m_StrFormat = Nothing
    End If
    MyBase.Dispose(disposing)
  End Sub
  ''' <summary>
  ''' With 4 rows, setting 20 makes the control 81 pixels tall. A zero or negative value leaves
  ''' Height unchanged.
  ''' </summary>
  <Category("Appearance"), Description(""), DefaultValue(20)> _
  Public Property ItemHeight() As Integer
    Get
      Return m_ItemHeight
    End Get
    Set(value As Integer)
      If m_ItemHeight <> value Then
        m_ItemHeight = value
        If (m_ItemHeight > 0) AndAlso (m_NumberOfRows > 0) Then
          Height = (m_ItemHeight * m_NumberOfRows) + 1
        End If
      End If
    End Set
  End Property

#Region "Protected Methods"

  Protected Sub PaintBackground(pe As PaintEventArgs)
    Try
      If Not Enabled Then
        pe.Graphics.FillRectangle(SystemBrushes.Control, pe.ClipRectangle)
      Else
        pe.Graphics.FillRectangle(Brushes.Gainsboro, pe.ClipRectangle)
      End If
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' Floor division gives 1-based rows clamped to the row count. With ItemHeight 20, Y = 0 to 19 is
  ''' row 1, Y = 20 is row 2, and any Y past the end gives NumberOfRows.
  ''' </summary>
  Protected Function RowFromY(Y As Integer) As Integer
    If m_ItemHeight = 0 Then Return 0
    Return Math.Min(m_NumberOfRows, CInt(Math.Floor(Y / m_ItemHeight)) + 1)
  End Function
  ''' <summary>
  ''' Any value without a case here, including the text-only colors, falls back to Gainsboro, as
  ''' does every value while custom colors are off.
  ''' </summary>
  Protected Function BackBrush(CustomColor As CustomColors) As Brush
    If m_EnableCustomColors Then
      Select Case CustomColor
        Case CustomColors.Red
          Return Brushes.Red
        Case CustomColors.Orange
          Return Brushes.Orange
        Case CustomColors.Yellow
          Return Brushes.Yellow
        Case CustomColors.Green
          Return Brushes.Lime
        Case CustomColors.Blue
          Return Brushes.LightSkyBlue
        Case CustomColors.Cornsilk
          Return Brushes.Cornsilk
        Case CustomColors.WhiteSmoke
          Return Brushes.WhiteSmoke
      End Select
    End If
    Return Brushes.Gainsboro
  End Function
  ''' <summary>
  ''' Red and Cornsilk fills get contrasting text, and each plain and bold text variant shares one
  ''' brush. Anything else, or any value while custom colors are off, gives black.
  ''' </summary>
  Protected Function ForeBrush(CustomColor As CustomColors) As Brush
    If m_EnableCustomColors Then
      Select Case CustomColor
        Case CustomColors.Red
          Return Brushes.Yellow
        Case CustomColors.Cornsilk
          Return Brushes.Red
        Case CustomColors.RedText, _
             CustomColors.RedBoldText
          Return Brushes.Red
        Case CustomColors.GreenText, _
             CustomColors.GreenBoldText
          Return Brushes.DarkGreen
        Case CustomColors.BlueText, _
             CustomColors.BlueBoldText
          Return Brushes.Blue
      End Select
    End If
    Return Brushes.Black
  End Function

#End Region

End Class
End Namespace
