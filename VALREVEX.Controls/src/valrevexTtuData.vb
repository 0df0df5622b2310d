' A Windows Forms user control that implements DatapointCustomControl and lays out a grid of
' labels inside the panel pnlJvtData. Its constructor builds the designer layout first. It then
' subscribes CellEnter and CellLeave to the mouse enter and leave events of the panel's labels
' whose TabIndex is below 145. Private fields hold a data-point name and indexes, a TifModes
' value, five default colors, a 148-entry integer map, and current-value integers and arrays.
Partial Public Class valrevexTtuData
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " Component Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        ' The loop variable is typed Label, so every child of pnlJvtData must be a Label, or the
        ' implicit cast fails at run time.
        For Each ctl As Label In Me.pnlJvtData.Controls
            ' Only labels with a TabIndex below 145 get hover handlers. A label at 144 is wired,
            ' and one at 145 or above is not.
            If ctl.TabIndex < 145 Then
                ' This runs after InitializeComponent so that the panel and its labels already
                ' exist. Each construction adds one handler pair per qualifying label.
                AddHandler ctl.MouseEnter, AddressOf CellEnter
                AddHandler ctl.MouseLeave, AddressOf CellLeave
            End If
        Next

        'Add any initialization after the InitializeComponent() call

    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit dispose. A finalizer-driven call
        ' (disposing False) skips them, and the base class is still disposed in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents B4F1R8 As System.Windows.Forms.Label
    Friend WithEvents B4F1R7 As System.Windows.Forms.Label
    Friend WithEvents B4F1R6 As System.Windows.Forms.Label
    Friend WithEvents B4F1R5 As System.Windows.Forms.Label
    Friend WithEvents B4F1R4 As System.Windows.Forms.Label
    Friend WithEvents B4F1R3 As System.Windows.Forms.Label
    Friend WithEvents B4F1R2 As System.Windows.Forms.Label
    Friend WithEvents B4F4R2 As System.Windows.Forms.Label
    Friend WithEvents B4F3R2 As System.Windows.Forms.Label
    Friend WithEvents B4F2R2 As System.Windows.Forms.Label
    Friend WithEvents B4F2R9 As System.Windows.Forms.Label
    Friend WithEvents B4F2R8 As System.Windows.Forms.Label
    Friend WithEvents B4F2R7 As System.Windows.Forms.Label
    Friend WithEvents B4F2R6 As System.Windows.Forms.Label
    Friend WithEvents B4F2R5 As System.Windows.Forms.Label
    Friend WithEvents B4F2R4 As System.Windows.Forms.Label
    Friend WithEvents B4F2R3 As System.Windows.Forms.Label
    Friend WithEvents B4F3R9 As System.Windows.Forms.Label
    Friend WithEvents B4F3R8 As System.Windows.Forms.Label
    Friend WithEvents B4F3R7 As System.Windows.Forms.Label
    Friend WithEvents B4F3R6 As System.Windows.Forms.Label
    Friend WithEvents B4F3R5 As System.Windows.Forms.Label
    Friend WithEvents B4F3R4 As System.Windows.Forms.Label
    Friend WithEvents B4F3R3 As System.Windows.Forms.Label
    Friend WithEvents B4F4R9 As System.Windows.Forms.Label
    Friend WithEvents B4F4R8 As System.Windows.Forms.Label
    Friend WithEvents B4F4R7 As System.Windows.Forms.Label
    Friend WithEvents B4F4R6 As System.Windows.Forms.Label
    Friend WithEvents B4F4R5 As System.Windows.Forms.Label
    Friend WithEvents B4F4R4 As System.Windows.Forms.Label
    Friend WithEvents B4F4R3 As System.Windows.Forms.Label
    ''' <summary>
    ''' This panel is the container the constructor walks to attach the hover handlers.
    ''' </summary>
    Friend WithEvents pnlJvtData As System.Windows.Forms.Panel
#End Region
    Private dpname As String
    ''' <summary>
    ''' This starts at 0, while dpindex gets the Integer default of 0 implicitly.
    ''' </summary>
    Private grpindex As Integer = 0
    Private dpindex As Integer
    Private TifMode As TifModes

    Private CustomMap As Object
    ''' <summary>
    ''' These defaults apply to every new instance until something reassigns them.
    ''' </summary>
    Private V1Color As Color = Color.DeepSkyBlue
    Private V2Color As Color = Color.Lime
    Private V5Color As Color = Color.Blue
    Private PsfrColor As Color = Color.Magenta
    Private Ch1Color As Color = Color.Yellow


    ''' <summary>
    ''' New instances start with FirstTime True and m_Initialized False.
    ''' </summary>
    Private FirstTime As Boolean = True
    Private m_Initialized As Boolean = False
    ''' <summary>
    ''' A VB array bound of 147 gives 148 elements, indexed 0 through 147.
    ''' </summary>
    Private TtuMap(147) As Integer
    ''' <summary>
    ''' All four of these current values start at 110 on construction.
    ''' </summary>
    Private curV5 As Integer = 110
    Private curJ2 As Integer = 110
    Private curN2 As Integer = 110
    Private curK4 As Integer = 110
    ''' <summary>
    ''' A bound of 4 gives five elements, 0 through 4, all initially 0. The same holds for curCh1.
    ''' </summary>
    Private curPsfr(4) As Integer

    Private curCh1(4) As Integer

End Class
