Partial Class valrevexTsiOC12
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    Private dpIndices(7) As Integer
    Private VtNow(6, NumOfVTs - 1) As Integer
    Private VtVal(6, NumOfVTs - 1) As Integer
    Private BulkConfig(6) As Integer
    Private BulkUndo(6) As Integer
    Private DisableVt(6) As Boolean
    Private SpeNow(11) As Integer
    Private SpeVal(11) As Integer
    Private CbwNow(5) As Integer
    Private CbwVal(5) As Integer
    Private UndoIndicesCollection As New Collection()
    Private UndoValuesCollection As New Collection()
    Private CbwSlotLabels(71) As System.Windows.Forms.Label
    Private BulkLabels(5) As System.Windows.Forms.Label
    Private CbwCombos(5) As System.Windows.Forms.ComboBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Dim item As System.Windows.Forms.MenuItem
        Dim index As Integer
        Dim ctl As System.Windows.Forms.Control
        Dim sts, cbw, slot As Integer
        Dim lbl As System.Windows.Forms.Label
        For Each ctl In pnlTsi.Controls
            If ctl.TabIndex < 196 Then
                AddHandler ctl.MouseEnter, AddressOf VtEnter
                AddHandler ctl.MouseLeave, AddressOf VtLeave
                ctl.ContextMenu = cmPort
            ElseIf ctl.TabIndex < 202 Then
                AddHandler ctl.MouseEnter, AddressOf BulkEnter
                AddHandler ctl.MouseLeave, AddressOf BulkLeave
                ctl.ContextMenu = cmSPE
            End If
        Next
        For Each item In EditVT.MenuItems(0).MenuItems
            AddHandler item.Click, AddressOf vt_Click
        Next
        For Each item In HpVt.MenuItems(0).MenuItems
            AddHandler item.Click, AddressOf vthp_Click
        Next
        index = 0
        For sts = 2 To 12
            index = EditVT.MenuItems.Add(vc1.CloneMenu())
            EditVT.MenuItems(index).Text = "STS-1#" & sts
        Next
        For cbw = 2 To 7
            index = HpVt.MenuItems.Add(hp1.CloneMenu())
            HpVt.MenuItems(index).Text = "CBW-" & Chr(63 + cbw)
        Next
        For slot = 0 To 71
            lbl = New System.Windows.Forms.Label()
            pnlTsi.Controls.Add(lbl)
            CbwSlotLabels(slot) = lbl
            lbl.Top = 500
            lbl.Width = 72
            lbl.TabIndex = 1000 + slot
            lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            lbl.BackColor = System.Drawing.Color.Silver
            lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            AddHandler lbl.MouseEnter, AddressOf SlotEnter
            AddHandler lbl.MouseLeave, AddressOf SlotLeave
            lbl.ContextMenu = cmSlot
        Next
        BulkLabels(0) = BulkA
        BulkLabels(1) = BulkB
        BulkLabels(2) = BulkC
        BulkLabels(3) = BulkD
        BulkLabels(4) = BulkE
        BulkLabels(5) = BulkF
        CbwCombos(0) = cbwA
        CbwCombos(1) = cbwB
        CbwCombos(2) = cbwC
        CbwCombos(3) = cbwD
        CbwCombos(4) = cbwE
        CbwCombos(5) = cbwF
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not (cmPort Is Nothing) Then cmPort.Dispose() : cmPort = Nothing
            If Not (cmSPE Is Nothing) Then cmSPE.Dispose() : cmSPE = Nothing
            If Not (cmSlot Is Nothing) Then cmSlot.Dispose() : cmSlot = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents pnlTsi As System.Windows.Forms.Panel
    Friend WithEvents BulkA As System.Windows.Forms.Label
    Friend WithEvents BulkB As System.Windows.Forms.Label
    Friend WithEvents BulkC As System.Windows.Forms.Label
    Friend WithEvents BulkD As System.Windows.Forms.Label
    Friend WithEvents BulkE As System.Windows.Forms.Label
    Friend WithEvents BulkF As System.Windows.Forms.Label
    Friend WithEvents cmPort As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearPort As System.Windows.Forms.MenuItem
    Friend WithEvents Sts1 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts2 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts3 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts4 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts5 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts6 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts7 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts8 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts9 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts10 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts11 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts12 As System.Windows.Forms.MenuItem
    Friend WithEvents HpA As System.Windows.Forms.MenuItem
    Friend WithEvents HpB As System.Windows.Forms.MenuItem
    Friend WithEvents HpC As System.Windows.Forms.MenuItem
    Friend WithEvents HpD As System.Windows.Forms.MenuItem
    Friend WithEvents HpE As System.Windows.Forms.MenuItem
    Friend WithEvents HpF As System.Windows.Forms.MenuItem
    Friend WithEvents sep1 As System.Windows.Forms.MenuItem
    Friend WithEvents sep2 As System.Windows.Forms.MenuItem
    Friend WithEvents DropSts As System.Windows.Forms.MenuItem
    Friend WithEvents HpPort As System.Windows.Forms.MenuItem
    Friend WithEvents EditVT As System.Windows.Forms.MenuItem
    Friend WithEvents ClearVt As System.Windows.Forms.MenuItem
    Friend WithEvents HpX As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTable As System.Windows.Forms.MenuItem
    Friend WithEvents vc1 As System.Windows.Forms.MenuItem
    Friend WithEvents HpVt As System.Windows.Forms.MenuItem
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
    Friend WithEvents vt22 As System.Windows.Forms.MenuItem
    Friend WithEvents vt23 As System.Windows.Forms.MenuItem
    Friend WithEvents vt24 As System.Windows.Forms.MenuItem
    Friend WithEvents vt25 As System.Windows.Forms.MenuItem
    Friend WithEvents vt26 As System.Windows.Forms.MenuItem
    Friend WithEvents vt27 As System.Windows.Forms.MenuItem
    Friend WithEvents vt28 As System.Windows.Forms.MenuItem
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
End Class
