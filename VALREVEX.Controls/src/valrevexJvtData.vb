' A Windows Forms user control that implements DatapointCustomControl and shows a panel of labels
' named as a grid of B, F and R positions. The constructor builds the layout through
' InitializeComponent, then hooks mouse enter and leave handlers onto the panel's child controls
' whose TabIndex is below 109. The fields hold colours, a mode, a 148-entry map, current values
' and one hover flag per hooked cell, and Dispose releases the designer component container.
Imports VALREVEX.GlobalConstants
Imports VALREVEX.Booleans


Partial Public Class valrevexJvtData
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Direct children of this panel are the controls that get hover handlers in the constructor.
    ''' </summary>
    Friend WithEvents pnlJvtData As System.Windows.Forms.Panel
    Friend WithEvents lblF3 As System.Windows.Forms.Label
    Friend WithEvents lblF2 As System.Windows.Forms.Label
    Friend WithEvents lblF1 As System.Windows.Forms.Label
    Friend WithEvents lblR9 As System.Windows.Forms.Label
    Friend WithEvents lblR8 As System.Windows.Forms.Label
    Friend WithEvents lblR7 As System.Windows.Forms.Label
    Friend WithEvents lblR6 As System.Windows.Forms.Label
    Friend WithEvents lblR5 As System.Windows.Forms.Label
    Friend WithEvents lblR4 As System.Windows.Forms.Label
    Friend WithEvents lblR3 As System.Windows.Forms.Label
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents lblR1 As System.Windows.Forms.Label
    Friend WithEvents lblFrame As System.Windows.Forms.Label
    Friend WithEvents lblBlk3 As System.Windows.Forms.Label
    Friend WithEvents lblBlk2 As System.Windows.Forms.Label
    Friend WithEvents lblBlk1 As System.Windows.Forms.Label
    Friend WithEvents B1F2R9 As System.Windows.Forms.Label
    Friend WithEvents B1F1R9 As System.Windows.Forms.Label
    Friend WithEvents B1F2R8 As System.Windows.Forms.Label
    Friend WithEvents B1F1R8 As System.Windows.Forms.Label
    Friend WithEvents B1F2R7 As System.Windows.Forms.Label
    Friend WithEvents B1F1R7 As System.Windows.Forms.Label
    Friend WithEvents B1F2R6 As System.Windows.Forms.Label
    Friend WithEvents B1F1R6 As System.Windows.Forms.Label
    Friend WithEvents B1F2R5 As System.Windows.Forms.Label
    Friend WithEvents B1F1R5 As System.Windows.Forms.Label
    Friend WithEvents B1F2R4 As System.Windows.Forms.Label
    Friend WithEvents B1F1R4 As System.Windows.Forms.Label
    Friend WithEvents B1F2R3 As System.Windows.Forms.Label
    Friend WithEvents B1F1R3 As System.Windows.Forms.Label
    Friend WithEvents B1F2R2 As System.Windows.Forms.Label
    Friend WithEvents B1F1R2 As System.Windows.Forms.Label
    Friend WithEvents B2F1R1 As System.Windows.Forms.Label
    Friend WithEvents B1F4R1 As System.Windows.Forms.Label
    Friend WithEvents B1F3R1 As System.Windows.Forms.Label
    Friend WithEvents B1F2R1 As System.Windows.Forms.Label
    Friend WithEvents B1F1R1 As System.Windows.Forms.Label
    Friend WithEvents B2F2R1 As System.Windows.Forms.Label
    Friend WithEvents B2F3R1 As System.Windows.Forms.Label
    Friend WithEvents B2F4R1 As System.Windows.Forms.Label

    Private dpname As String
    Private dpV5Loc As String
    Private grpindex As Integer
    Private dpindex As Integer

    Private JifMode As JifModes
    Private V1Color As Color = Color.DeepSkyBlue
    Private V2Color As Color = Color.Lime
    Private V5Color As Color = Color.Blue
    Private PsfrColor As Color = Color.Magenta
    Private Ch1Color As Color = Color.Yellow
    ''' <summary>
    ''' Starts at -1, outside every valid array index, until it is assigned.
    ''' </summary>
    Private V5LocIndex As Integer = -1

    Private m_Initialized As Boolean = False

    ''' <summary>
    ''' Bounds 0 To 147 give 148 entries, all starting at zero.
    ''' </summary>
    Private JvtMap(0 To 147) As Integer
    ''' <summary>
    ''' The four single current values all start at 110.
    ''' </summary>
    Private curV5 As Integer = 110
    Private curJ2 As Integer = 110
    Private curN2 As Integer = 110
    Private curK4 As Integer = 110
    ''' <summary>
    ''' Each of these arrays holds five entries, indices 0 through 4.
    ''' </summary>
    Private curPsfr(0 To 4) As Integer
    Private curCh1(0 To 4) As Integer

    ''' <summary>
    ''' Holds 109 flags, indices 0 through 108, which matches the TabIndex below 109 filter in the
    ''' constructor, so a hooked control's TabIndex always falls inside this array.
    ''' </summary>
    Private isMouseOver(0 To 108) As Boolean

#Region " Event Definitions "

    'The Event
    ' repeated on another piece of this class: Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ' repeated on another piece of this class: Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#End Region


#Region " JVT Constructor "

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Only the panel's direct children are visited, so labels nested deeper or placed outside
        ' the panel get no hover handlers. This must follow InitializeComponent, because the panel
        ' and its labels do not exist before that call.
        For Each C As Control In pnlJvtData.Controls
            ' TabIndex cannot be negative in Windows Forms, so this keeps 0 through 108; for
            ' example 108 is hooked and 109 is not.
            If C.TabIndex < 109 Then
                AddHandler C.MouseEnter, AddressOf CellEnter
                AddHandler C.MouseLeave, AddressOf CellLeave
            End If
        Next
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer created no components, and nothing is
        ' disposed here when disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call disposes the control and its child controls.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
