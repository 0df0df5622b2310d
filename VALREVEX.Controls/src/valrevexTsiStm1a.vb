' Builds a user control that lays out a grid of labels with three columns and 21 rows inside
' pnlTsi, plus eight extra slot labels, two bulk labels and two combo boxes, and wires mouse-enter
' and mouse-leave handlers and context menus to them. The constructor creates the grid labels
' first. It then sweeps pnlTsi.Controls and picks each control's handlers and menu by TabIndex, so
' that numbering is what ties a label to its role. Class-level arrays sized 3 by 21, 3 and 4 hold
' integer state beside the labels, and collections keep the slot labels, bulk labels and combos in
' a fixed order for indexed access. Dispose releases the three context menus the labels share.
Imports System.Windows.Forms
Imports valrevexObjects
Imports Defs

Partial Public Class valrevexTsiStm1a

    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Class-level Dim fields are Private. VB array bounds are upper bounds, so dpIndices has three
    ''' elements, indexed 0 to 2.
    ''' </summary>
    Dim dpIndices(2), CbwPortIndex, SlotsAIndex, SlotsBIndex, TugTypeIndex As Short
    ''' <summary>
    ''' TuNow and TuVal are 3 by 21, the same shape as the label grid built in New (columns 0 to 2,
    ''' rows 0 to 20). SlotsANow, SlotsAVal and SlotsBNow have four elements each, and CbwPortNow
    ''' and CbwPortVal have three.
    ''' </summary>
    Dim TuNow(2, 20), TuVal(2, 20), CbwPortNow(2), CbwPortVal(2), SlotsANow(3), SlotsAVal(3), SlotsBNow(3) As Integer
    ''' <summary>
    ''' SlotsBVal also has four elements, like the other slot arrays. BulkConfig and BulkUndo have
    ''' three.
    ''' </summary>
    Dim SlotsBVal(3), TugTypeNow, TugTypeVal, BulkConfig(2), BulkUndo(2) As Integer
    Dim DisableTu(2), DisableTable As Boolean
    Dim bulkcolor As System.Drawing.Color
    ''' <summary>
    ''' VB Collection objects are 1-based, so the first entry added is item 1.
    ''' </summary>
    Dim UndoIndicesCollection As New Collection
    Dim UndoValuesCollection As New Collection
    ''' <summary>
    ''' New fills this with the eight slot labels in creation order, so item 1 is the label with
    ''' TabIndex 1000 and item 8 the one with 1007.
    ''' </summary>
    Dim CbwSlotLabels As New Collection
    ''' <summary>
    ''' New adds BulkA as item 1 and BulkB as item 2; CbwCombos likewise gets cbwA, then cbwB.
    ''' </summary>
    Dim BulkLabels As New Collection
    Dim CbwCombos As New Collection
    Public m_ConfigImage As valrevexVtPort.ConfigTabs = valrevexVtPort.ConfigTabs.None
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run first because every later step uses designer-created members:
    ''' pnlTsi, the context menus, EditTu, HpTu, vc1, hp1, BulkA, BulkB, cbwA and cbwB.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        Dim i, j As Integer
        Dim ctrl As Control
        Dim item As MenuItem
        Dim ind As Integer
        Dim lblTu As Label

        ' Creates 63 labels, column i by row j. Column 0 is 58 pixels wide at Left 0, and columns
        ' 1 and 2 are 113 wide at Left 58 and 171. Rows step by 12 pixels while labels are 13
        ' high, so neighbouring FixedSingle borders overlap by one pixel; row 20 starts at Top
        ' 241.
        For i = 0 To 2
            For j = 0 To 20
                lblTu = New Label
                pnlTsi.Controls.Add(lblTu)
                lblTu.Height = 13
                lblTu.Top = 1 + 12 * j
                If i = 0 Then
                    lblTu.Width = 58
                    lblTu.Left = 0
                Else
                    lblTu.Width = 113
                    lblTu.Left = 58 + 113 * (i - 1)
                End If
                ' TabIndex encodes the cell as 21*i + j, giving 0 to 62. For example, column 2,
                ' row 2 gets 44, and 44 \ 21 = 2 with 44 Mod 21 = 2 recovers it. The sweep below
                ' depends on this range.
                lblTu.TabIndex = 21 * i + j
                lblTu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                lblTu.BackColor = System.Drawing.Color.Gainsboro
                lblTu.TextAlign = ContentAlignment.MiddleCenter
                lblTu.Font = New System.Drawing.Font("Tahoma", 8.25!)
                ' Derives a second font from the first with the Bold flag masked out, so the label
                ' is explicitly non-bold.
                lblTu.Font = New System.Drawing.Font(lblTu.Font, lblTu.Font.Style And Not System.Drawing.FontStyle.Bold)
            Next
        Next

        ' Sorts pnlTsi children by TabIndex. Indexes 0 to 62 are the grid labels and get the TU
        ' handlers and cmVtConfig; 63 and 64 get the bulk handlers and cmSpeConfig; anything else
        ' gets nothing here. The slot labels are added after this loop, so their TabIndex values
        ' of 1000 and up are never seen by it.
        For Each ctrl In pnlTsi.Controls
            If ctrl.TabIndex < 63 Then
                AddHandler ctrl.MouseEnter, AddressOf Me.TuEnter
                AddHandler ctrl.MouseLeave, AddressOf Me.TuLeave
                ctrl.ContextMenu = cmVtConfig
            ElseIf ctrl.TabIndex < 65 Then
                AddHandler ctrl.MouseEnter, AddressOf Me.BulkEnter
                AddHandler ctrl.MouseLeave, AddressOf Me.BulkLeave
                ctrl.ContextMenu = cmSpeConfig
            End If
        Next

        ' Hooks vt_Click to every item under EditTu's first submenu, and vthp_Click likewise under
        ' HpTu's first submenu. Both are attached before the clones below are appended to those
        ' menus.
        For Each item In EditTu.MenuItems(0).MenuItems
            AddHandler item.Click, AddressOf vt_Click
        Next
        For Each item In HpTu.MenuItems(0).MenuItems
            AddHandler item.Click, AddressOf vthp_Click
        Next

        ' Appends two copies of vc1 to EditTu, titled TUG-3#2 and TUG-3#3. Add returns the new
        ' item's index, which is then used to set its Text.
        For i = 2 To 3
            ind = EditTu.MenuItems.Add(vc1.CloneMenu)
            EditTu.MenuItems(ind).Text = "TUG-3#" + CStr(i)
        Next i

        For i = 2 To 3
            ind = HpTu.MenuItems.Add(hp1.CloneMenu)
            ' Chr(63 + i) gives Chr(65) = "A" for i = 2 and Chr(66) = "B" for i = 3, so the hp1
            ' clones read CBW-A and CBW-B.
            HpTu.MenuItems(ind).Text = "CBW-" + Chr(63 + i)
        Next i

        Dim lblCbw As Label
        ' Adds eight slot labels with TabIndex 1000 to 1007, outside the 0 to 64 range the earlier
        ' sweep uses, and gives them their own SlotEnter and SlotLeave handlers and cmSlotConfig.
        ' Only Top and Width are positioned here, with every label at Top 500.
        For i = 1 To 8
            lblCbw = New Label
            pnlTsi.Controls.Add(lblCbw)
            CbwSlotLabels.Add(lblCbw)
            lblCbw.Top = 500
            lblCbw.Width = 113
            lblCbw.TabIndex = 999 + i
            lblCbw.BorderStyle = BorderStyle.FixedSingle
            lblCbw.BackColor = Color.Silver
            lblCbw.TextAlign = ContentAlignment.MiddleCenter
            AddHandler lblCbw.MouseEnter, AddressOf SlotEnter
            AddHandler lblCbw.MouseLeave, AddressOf SlotLeave
            lblCbw.ContextMenu = cmSlotConfig
        Next i

        BulkLabels.Add(BulkA)
        BulkLabels.Add(BulkB)
        CbwCombos.Add(cbwA)
        CbwCombos.Add(cbwB)
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Each context menu is disposed and then set to Nothing, so a repeated Dispose(True) skips
        ' it. Base disposal runs last whether or not disposing is True.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If

            If Not cmVtConfig Is Nothing Then
                cmVtConfig.Dispose()
                cmVtConfig = Nothing
            End If

            If Not cmSpeConfig Is Nothing Then
                cmSpeConfig.Dispose()
                cmSpeConfig = Nothing
            End If

            If Not cmSlotConfig Is Nothing Then
                cmSlotConfig.Dispose()
                cmSlotConfig = Nothing
            End If

        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents pnlTsi As System.Windows.Forms.Panel
    Friend WithEvents BulkA As System.Windows.Forms.Label
    Friend WithEvents BulkB As System.Windows.Forms.Label
    Friend WithEvents ClearPort As System.Windows.Forms.MenuItem
    Friend WithEvents HpA As System.Windows.Forms.MenuItem
    Friend WithEvents HpB As System.Windows.Forms.MenuItem
    Friend WithEvents sep1 As System.Windows.Forms.MenuItem
    Friend WithEvents sep2 As System.Windows.Forms.MenuItem
    Friend WithEvents HpPort As System.Windows.Forms.MenuItem
    Friend WithEvents HpX As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTable As System.Windows.Forms.MenuItem
    Friend WithEvents vc1 As System.Windows.Forms.MenuItem
    Friend WithEvents vt2 As System.Windows.Forms.MenuItem
    Friend WithEvents vt3 As System.Windows.Forms.MenuItem
    Friend WithEvents vt4 As System.Windows.Forms.MenuItem
    Friend WithEvents vt5 As System.Windows.Forms.MenuItem
    Friend WithEvents vt6 As System.Windows.Forms.MenuItem
    Friend WithEvents vt7 As System.Windows.Forms.MenuItem
    Friend WithEvents vt8 As System.Windows.Forms.MenuItem
    Friend WithEvents vt9 As System.Windows.Forms.MenuItem
    Friend WithEvents vt10 As System.Windows.Forms.MenuItem
    Friend WithEvents vt11 As System.Windows.Forms.MenuItem
    Friend WithEvents vt12 As System.Windows.Forms.MenuItem
    Friend WithEvents vt13 As System.Windows.Forms.MenuItem
    Friend WithEvents vt14 As System.Windows.Forms.MenuItem
    Friend WithEvents vt15 As System.Windows.Forms.MenuItem
    Friend WithEvents vt16 As System.Windows.Forms.MenuItem
    Friend WithEvents vt17 As System.Windows.Forms.MenuItem
    Friend WithEvents vt18 As System.Windows.Forms.MenuItem
    Friend WithEvents vt19 As System.Windows.Forms.MenuItem
    Friend WithEvents vt1 As System.Windows.Forms.MenuItem
    Friend WithEvents vt21 As System.Windows.Forms.MenuItem
    Friend WithEvents vt20 As System.Windows.Forms.MenuItem
    Friend WithEvents hp1 As System.Windows.Forms.MenuItem
    Friend WithEvents vp1 As System.Windows.Forms.MenuItem
    Friend WithEvents vp2 As System.Windows.Forms.MenuItem
    Friend WithEvents vp3 As System.Windows.Forms.MenuItem
    Friend WithEvents vp4 As System.Windows.Forms.MenuItem
    Friend WithEvents vp5 As System.Windows.Forms.MenuItem
    Friend WithEvents vp6 As System.Windows.Forms.MenuItem
    Friend WithEvents vp7 As System.Windows.Forms.MenuItem
    Friend WithEvents vp8 As System.Windows.Forms.MenuItem
    Friend WithEvents vp9 As System.Windows.Forms.MenuItem
    Friend WithEvents vp10 As System.Windows.Forms.MenuItem
    Friend WithEvents vp11 As System.Windows.Forms.MenuItem
    Friend WithEvents vp12 As System.Windows.Forms.MenuItem
    Friend WithEvents vp13 As System.Windows.Forms.MenuItem
    Friend WithEvents vp14 As System.Windows.Forms.MenuItem
    Friend WithEvents vp15 As System.Windows.Forms.MenuItem
    Friend WithEvents vp16 As System.Windows.Forms.MenuItem
    Friend WithEvents vp17 As System.Windows.Forms.MenuItem
    Friend WithEvents vp18 As System.Windows.Forms.MenuItem
    Friend WithEvents vp19 As System.Windows.Forms.MenuItem
    Friend WithEvents vp20 As System.Windows.Forms.MenuItem
    Friend WithEvents vp21 As System.Windows.Forms.MenuItem
    Friend WithEvents cbwB As System.Windows.Forms.ComboBox
    Friend WithEvents cbwA As System.Windows.Forms.ComboBox
    Private m_IsEdited As Boolean
    Friend WithEvents SlotB1 As System.Windows.Forms.MenuItem
    Friend WithEvents cmVtConfig As System.Windows.Forms.ContextMenu
    Friend WithEvents cmSpeConfig As System.Windows.Forms.ContextMenu
    Friend WithEvents cmSlotConfig As System.Windows.Forms.ContextMenu
    Friend WithEvents EditCbwSlot As System.Windows.Forms.MenuItem
    Friend WithEvents HpCbwSlot As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotPortB As System.Windows.Forms.MenuItem
    Friend WithEvents ClearCbwSlot As System.Windows.Forms.MenuItem
    Friend WithEvents ClearCbwPort As System.Windows.Forms.MenuItem
    Friend WithEvents AllowCbwSlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents sep3 As System.Windows.Forms.MenuItem
    Friend WithEvents sep4 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotB2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotB3 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotB4 As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotPortA As System.Windows.Forms.MenuItem
    Friend WithEvents SlotA1 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotA2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotA3 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotA4 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTu As System.Windows.Forms.MenuItem
    Friend WithEvents EditTu As System.Windows.Forms.MenuItem
    Friend WithEvents HpTu As System.Windows.Forms.MenuItem
    Friend WithEvents DropTug As System.Windows.Forms.MenuItem
    Friend WithEvents Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents Tug3 As System.Windows.Forms.MenuItem
    Friend WithEvents EditTu3 As System.Windows.Forms.MenuItem
    Friend WithEvents HpTu3 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTu3 As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortA As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortB As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3CbwA As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3CbwB As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortSlot1A As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortSlot2A As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortSlot3A As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortSlot4A As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortSlot1B As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortSlot2B As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortSlot3B As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3PortSlot4B As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents Tu3Tug3 As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotTug1 As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotTug2 As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotTug3 As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotTu3A As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotTu3B As System.Windows.Forms.MenuItem
#End Region

    ''' <summary>
    ''' dpname starts as Nothing and the private initdpindex as 0, while grpindex and dparrayindex
    ''' are set to 0 explicitly.
    ''' </summary>
    Public dpname As String
    Public grpindex As Short = 0, dparrayindex As Short = 0
    Dim initdpindex As Short

End Class
