' Handles context-menu clicks on a grid of virtual tributary cells and on slot and SPE controls by
' editing working tables (VtNow, SlotsANow, SlotsBNow, CbwPortNow) that are compared against their
' loaded counterparts (VtVal, SlotsAVal, SlotsBVal, CbwPortVal). Each handler works out which cell
' was clicked from the TabIndex of the menu's SourceControl and rewrites the working values,
' keeping both ends of a paired connection consistent. It then sets bulkcolor to Wheat when a
' working value differs from its loaded one, calls Redraw, and raises OnValueChange when the edit
' flag is set. In every table 255 marks an empty entry and bit 128 marks a paired entry whose low
' bits name its partner. ConfigSlotPortmenus and ConfigSlotPortSlotMenus read the same tables to
' decide which slot menu items are shown and enabled, and failures inside Try blocks are reported
' through PassError instead of being thrown.
Imports System
Imports System.Windows.Forms
Imports ValrevexObjects
Imports System.Drawing

Partial Public Class valrevexTsiOC3a
    Inherits UserControl
    Implements DatapointCustomControl

    '------------------------------------------
    'Now/VAL Paradigm for screen save/restore
    '------------------------------------------
    '------------------------------------------
    '   Standard components
    '------------------------------------------
    ' repeated on another piece of this class: Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    '------------------------------------------
    ' repeated on another piece of this class: Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Friend WithEvents ClearPort As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ClearVt and ClearPort are declared WithEvents so the Handles clauses on ClearVt_Click and
    ''' ClearPort_Click below can bind to their Click events.
    ''' </summary>
    Friend WithEvents ClearVt As System.Windows.Forms.MenuItem

    '======================================================================
    ' set port menu availability based on service
    '======================================================================
    Private Sub ConfigSlotPortmenus(ByVal port As Integer, ByVal slot As Integer)
        ' For each of the two CBW sides, shows either the SPE item or the port item and enables it
        ' only when the passed port matches (3 for side A, 2 for side B) and a free slot exists;
        ' it then hands the per-slot items to ConfigSlotPortSlotMenus with the same port.
        Try
            ' And 137 keeps bits 128, 8 and 1, so the four cases below are reached only while bit
            ' 128 is clear; any value with bit 128 set, e.g. 137 itself, falls to Case Else and
            ' hides both items. Bit 8 picks the port item over the SPE item, e.g. 9 gives the port
            ' item.
            Select Case CbwPortNow(0) And 137

                ' Bits 8 and 1 both clear: the SPE item is shown but greyed out.
                Case 0
                    CbwSlotSpeA.Visible = True
                    CbwSlotPortA.Visible = False
                    CbwSlotSpeA.Enabled = False

                ' Bit 1 set: the SPE item is enabled only when slot 0 of side A is empty (255) and
                ' the caller passed port 3.
                Case 1
                    CbwSlotSpeA.Visible = True
                    CbwSlotPortA.Visible = False

                    'set to enabled or disabled based on sts condition
                    CbwSlotSpeA.Enabled = (SlotsANow(0) = 255) And (port = 3)


                ' Cases 8 and 9 behave alike, because bit 1 does not matter once bit 8 selects the
                ' port item; it is enabled while CbwAnySlotFree reports a free slot on side 1 and
                ' the caller passed port 3.
                Case 8
                    CbwSlotSpeA.Visible = False
                    CbwSlotPortA.Visible = True
                    CbwSlotPortA.Enabled = CbwAnySlotFree(1) And (port = 3)

                Case 9
                    CbwSlotSpeA.Visible = False
                    CbwSlotPortA.Visible = True

                    'set to enabled or disabled based on sts condition
                    CbwSlotPortA.Enabled = CbwAnySlotFree(1) And (port = 3)
                ' Case Else also disables the SPE item so a hidden item cannot stay enabled from
                ' an earlier call; CbwSlotPortA keeps whatever Enabled state it had.
                Case Else
                    CbwSlotSpeA.Visible = False
                    CbwSlotSpeA.Enabled = False
                    CbwSlotPortA.Visible = False
            End Select


            ' Side B repeats the same decoding on CbwPortNow(1), but its items are enabled only
            ' for port 2 and it checks SlotsBNow and CbwAnySlotFree(2).
            Select Case CbwPortNow(1) And 137
                Case 0
                    CbwSlotSpeB.Visible = True
                    CbwSlotPortB.Visible = False
                    CbwSlotSpeB.Enabled = False

                Case 1
                    CbwSlotSpeB.Visible = True
                    CbwSlotPortB.Visible = False

                    'set to enabled or disabled based on sts condition
                    CbwSlotSpeB.Enabled = (SlotsBNow(0) = 255) And (port = 2)

                Case 8
                    CbwSlotSpeB.Visible = False
                    CbwSlotPortB.Visible = True
                    CbwSlotPortB.Enabled = CbwAnySlotFree(2) And (port = 2)

                Case 9
                    CbwSlotSpeB.Visible = False
                    CbwSlotPortB.Visible = True

                    'set to enabled or disabled based on sts condition
                    CbwSlotPortB.Enabled = CbwAnySlotFree(2) And (port = 2)
                Case Else
                    CbwSlotSpeB.Visible = False
                    CbwSlotSpeB.Enabled = False
                    CbwSlotPortB.Visible = False
            End Select
            ' Called last so the slot items are refreshed from the same CbwPortNow and slot tables
            ' just examined.
            ConfigSlotPortSlotMenus(port)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".configSlotPortMneus")
        End Try

    End Sub
    ''' <summary>
    ''' Enables each of the four slot items per side only while bit 8 of that side's CbwPortNow is
    ''' set, the slot holds 255 and the port matches (3 for A, 2 for B); with bit 8 clear all four
    ''' are disabled but their visibility is left unchanged.
    ''' </summary>
    Private Sub ConfigSlotPortSlotMenus(ByVal port As Integer)
        Try
            If (CbwPortNow(0) And 8) = 8 Then
                ' Slot 1 additionally needs bit 1 set; e.g. CbwPortNow(0) = 8 disables SlotA1,
                ' while 9 with SlotsANow(0) = 255 and port 3 enables it.
                If (CbwPortNow(0) And 1) = 0 Then
                    SlotA1.Enabled = False
                Else
                    SlotA1.Enabled = (SlotsANow(0) = 255) And (port = 3)
                End If

                SlotA2.Enabled = (SlotsANow(1) = 255) And (port = 3)
                SlotA3.Enabled = (SlotsANow(2) = 255) And (port = 3)
                ' And 48 yields 0, 16, 32 or 48, so only 48 (bits 16 and 32 both set) exceeds 32
                ' and hides slot 4; e.g. 57 And 48 = 48 hides it, 41 And 48 = 32 keeps it.
                If (CbwPortNow(0) And 48) > 32 Then
                    SlotA4.Visible = False
                Else
                    SlotA4.Visible = True
                    SlotA4.Enabled = (SlotsANow(3) = 255) And (port = 3)
                End If
            Else
                SlotA1.Enabled = False
                SlotA2.Enabled = False
                SlotA3.Enabled = False
                SlotA4.Enabled = False
            End If
            ' Side B mirrors side A using CbwPortNow(1), SlotsBNow and port 2.
            If (CbwPortNow(1) And 8) = 8 Then
                If (CbwPortNow(1) And 1) = 0 Then
                    SlotB1.Enabled = False
                Else
                    SlotB1.Enabled = (SlotsBNow(0) = 255) And (port = 2)
                End If
                SlotB2.Enabled = (SlotsBNow(1) = 255) And (port = 2)
                SlotB3.Enabled = (SlotsBNow(2) = 255) And (port = 2)
                If (CbwPortNow(1) And 48) > 32 Then
                    SlotB4.Visible = False
                Else
                    SlotB4.Visible = True
                    SlotB4.Enabled = (SlotsBNow(3) = 255) And (port = 2)
                End If
            Else
                SlotB1.Enabled = False
                SlotB2.Enabled = False
                SlotB3.Enabled = False
                SlotB4.Enabled = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".configSlotPortSlotMenus")
        End Try

    End Sub

    '======================================================================
    '  Virtual tributary popup related events
    '======================================================================
    Private Sub ClearVt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearVt.Click
        ' Clears one VT cell and, if it was paired, its partner, then redraws and re-evaluates the
        ' edit state through CheckForConfig.
        Try
            Dim miParent As MenuItem = CType(sender, MenuItem)  'paired vt
            ' GetContextMenu returns the menu that owns the clicked item, and its SourceControl is
            ' the cell that was right-clicked, so the cell's TabIndex identifies what to edit.
            Dim cm As ContextMenu = miParent.GetContextMenu
            ' TabIndex encodes the cell as port * 28 + vt, so each port owns 28 consecutive
            ' indexes; e.g. TabIndex 30 decodes to port 1, vt 2.
            Dim index As Integer = cm.SourceControl.TabIndex
            Dim port As Integer = index \ 28
            Dim vtno As Integer = index Mod 28
            Dim pvtport As Integer
            Dim pvtvt As Integer

            '==============================================
            'swap paired channel
            '==============================================
            If (VtNow(port, vtno) <> 255) And ((VtNow(port, vtno) And 128) <> 0) Then
                ' A paired value packs the partner's port in bits 32 and 64 and the partner's vt
                ' plus one in the low five bits; e.g. 197 (128 + 64 + 5) names port 2, vt 4. The
                ' division is exact because the masked value is a multiple of 32.
                pvtport = (VtNow(port, vtno) And 96) / 32
                pvtvt = (VtNow(port, vtno) And 31) - 1
                ' The partner is cleared only if it is in range and is itself paired, so an
                ' unpaired cell that merely appears in another entry is left alone.
                If pvtport < 3 And pvtvt < 28 Then
                    If (VtNow(pvtport, pvtvt) <> 255) And ((VtNow(pvtport, pvtvt) And 128) <> 0) Then
                        VtNow(pvtport, pvtvt) = 255
                    End If
                End If
            End If
            ' The clicked cell is emptied whether or not it was paired.
            VtNow(port, vtno) = 255
            ' Only the clicked cell is compared with its loaded value; a changed partner does not
            ' set bulkcolor by itself.
            If VtNow(port, vtno) <> VtVal(port, vtno) Then
                bulkcolor = Color.Wheat
            End If

            Me.Redraw()
            ' The flag comes from CheckForConfig, so OnValueChange fires only when that check
            ' reports a difference.
            m_IsEdited = CheckForConfig()           'preliminary check for edit
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearVt")
        End Try
    End Sub
    Private Sub ClearPort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearPort.Click
        ' Empties every VT of the clicked port, marks the port through DisableVt and re-evaluates
        ' the edit state.
        Try
            Dim miParent As MenuItem = CType(sender, MenuItem)  'paired vt
            Dim cm As ContextMenu = miParent.GetContextMenu
            Dim index As Integer = cm.SourceControl.TabIndex
            Dim port As Integer = index \ 28
            Dim vtno As Integer = index Mod 28
            Dim pvtport As Integer
            Dim pvtvt As Integer
            Dim i As Integer


            ' Walks all 28 cells of the clicked port, releasing each paired partner with the same
            ' decoding as ClearVt_Click before emptying the cell itself; partners may sit on
            ' another port.
            For i = 0 To 27  'swap paired channels as needed
                If (VtNow(port, i) <> 255) And ((VtNow(port, i) And 128) <> 0) Then
                    pvtport = (VtNow(port, i) And 96) / 32
                    pvtvt = (VtNow(port, i) And 31) - 1
                    If pvtport < 3 And pvtvt < 28 Then
                        If (VtNow(pvtport, pvtvt) <> 255) And ((VtNow(pvtport, pvtvt) And 128) <> 0) Then
                            VtNow(pvtport, pvtvt) = 255
                        End If
                    End If
                End If
                If VtNow(port, i) <> 255 Then VtNow(port, i) = 255
            Next

            ' Only the cell that was right-clicked decides bulkcolor, even though the whole port
            ' was emptied.
            If VtNow(port, vtno) <> VtVal(port, vtno) Then
                bulkcolor = Color.Wheat
            End If
            Me.Redraw()
            ' DisableVt(port) is raised after the port is emptied, as Sts_Click and Hp_Click also
            ' do after rewriting a whole port.
            DisableVt(port) = True
            m_IsEdited = CheckForConfig()           'preliminary check for edit
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearPort")
        End Try
    End Sub
    Private Sub ClearTable_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearTable.Click
        ' Empties all 3 by 28 cells without releasing pairs one by one, since every partner is
        ' emptied in the same sweep. This handler has no Try block, so an exception reaches the
        ' caller instead of PassError.
        Dim miParent As MenuItem = CType(sender, MenuItem)
        Dim cm As ContextMenu = miParent.GetContextMenu
        Dim index As Integer = cm.SourceControl.TabIndex
        Dim port As Integer = index \ 28
        Dim vtno As Integer = index Mod 28
        Dim i As Integer
        Dim j As Integer

        'clear all virtual tributaries
        For i = 0 To 2
            For j = 0 To 27
                If VtNow(i, j) <> 255 Then VtNow(i, j) = 255
                ' The clicked cell is compared on every pass, so bulkcolor turns Wheat once that
                ' cell differs from its loaded value after being emptied.
                If VtNow(port, vtno) <> VtVal(port, vtno) Then
                    bulkcolor = Color.Wheat
                End If
            Next
        Next

        Me.Redraw()
        ' m_DisableTable and m_IsEdited are set unconditionally, so OnValueChange is always raised
        ' here without calling CheckForConfig.
        m_DisableTable = True
        m_IsEdited = True
        If m_IsEdited Then                      'possible edit
            RaiseEvent OnValueChange()
        End If
    End Sub
    '======================================================================
    ' STS follows (set)
    '======================================================================
    Private Sub Sts_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Sts1.Click, Sts2.Click, Sts3.Click
        Try
            Dim miparent, mi As MenuItem
            Dim cm As ContextMenu
            Dim index As Integer
            Dim port, sts, vtno As Integer

            mi = CType(sender, MenuItem)  'paired vt
            cm = mi.GetContextMenu
            index = cm.sourcecontrol.tabindex
            port = index \ 28
            sts = index Mod 28
            ' mi.Index is the clicked item's position in its menu and serves as the target port;
            ' each of the 28 cells gets the unpaired value 32 * target + vt + 1, e.g. Index 2
            ' stores 70 in cell 5, which decodes to port 2, vt 5.
            vtno = mi.Index
            For j As Integer = 0 To 27
                VtNow(port, j) = 32 * vtno + j + 1
            Next
            ' sts is the clicked cell within the port, and it is the only cell compared with
            ' VtVal.
            If VtNow(port, sts) <> VtVal(port, sts) Then
                bulkcolor = Color.Wheat
            End If
            Me.Redraw()
            DisableVt(port) = True
            m_IsEdited = CheckForConfig()           'preliminary check for edit
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetSTS")
        End Try
    End Sub
    Private Sub Hp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HpX.Click, HpA.Click, HpB.Click
        Try
            Dim miparent, mi As MenuItem
            Dim cm As ContextMenu
            Dim index As Integer
            Dim vtno As Integer
            Dim port As Integer

            mi = CType(sender, MenuItem)  'paired vt
            cm = mi.GetContextMenu
            index = cm.sourcecontrol.tabindex
            port = index \ 28
            ' mi.Index again names the other port. Both ports are rewritten so each cell points at
            ' the same-numbered cell on the other side with bit 128 set; e.g. port 0 with Index 1
            ' stores 164 (128 + 32 + 4) in VtNow(0,3) and 132 (128 + 4) in VtNow(1,3).
            vtno = mi.Index
            For j As Integer = 0 To 27
                VtNow(port, j) = 128 + 32 * vtno + j + 1
                If VtNow(port, j) <> VtVal(port, j) Then
                    bulkcolor = Color.Wheat
                End If
            Next
            ' The second loop writes the reciprocal row; when Index equals the clicked port, both
            ' loops write the same row with the same values.
            For j As Integer = 0 To 27
                VtNow(vtno, j) = 128 + 32 * port + j + 1
                ' Unlike Sts_Click, every written cell on both rows is compared with VtVal.
                If VtNow(vtno, j) <> VtVal(vtno, j) Then
                    bulkcolor = Color.Wheat
                End If
            Next
            Me.Redraw()
            ' Only the clicked port's DisableVt entry is raised, not the partner port's.
            DisableVt(port) = True
            m_IsEdited = CheckForConfig()           'preliminary check for edit
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetHP")
        End Try
    End Sub
    ''' <summary>
    ''' Handles a second-level menu item: its parent item's Index is the target port and its own
    ''' Index is the target vt, so the cell gets the unpaired value parent * 32 + own + 1; e.g.
    ''' parent 1, item 4 gives 37.
    ''' </summary>
    Private Sub vt_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim mimid, miparent As MenuItem
            Dim cm As ContextMenu
            Dim index, value As Integer
            Dim port, vtno As Integer

            mimid = CType(sender, MenuItem)  'paired vt
            ' Parent is cast to MenuItem, so this handler expects to be attached only to items
            ' nested under another menu item.
            miparent = CType(mimid.Parent, MenuItem)
            cm = miparent.GetContextMenu
            index = cm.sourcecontrol.tabindex
            port = index \ 28
            vtno = index Mod 28
            value = miparent.Index * 32 + (mimid.Index + 1)
            VtNow(port, vtno) = value
            If VtNow(port, vtno) <> VtVal(port, vtno) Then
                bulkcolor = Color.Wheat
            End If

            Me.Redraw()
            m_IsEdited = CheckForConfig()           'preliminary check for edit
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetVt")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same menu layout as vt_Click but writes a pair. The clicked cell gets the target
    ''' with bit 128, and the target cell gets the clicked cell's address with bit 128; e.g. cell
    ''' (0,2) choosing parent 2, item 7 stores 200 (128 + 64 + 8) in VtNow(0,2) and 131 (128 + 3) in
    ''' VtNow(2,7).
    ''' </summary>
    Private Sub vthp_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim mimid, miparent As MenuItem
            Dim cm As ContextMenu
            Dim index, value As Integer
            Dim port, vtno As Integer

            mimid = CType(sender, MenuItem)  'paired vt
            miparent = CType(mimid.Parent, MenuItem)
            cm = miparent.GetContextMenu
            index = cm.sourcecontrol.tabindex
            port = index \ 28
            vtno = index Mod 28
            'make the paired vt connections
            value = miparent.Index * 32 + (mimid.Index + 1)
            value = value Or 128
            VtNow(port, vtno) = value
            ' The reciprocal uses vtno + 1 because the low five bits hold vt plus one, matching
            ' the (v And 31) - 1 decode in the clear handlers.
            value = (port * 32 + (vtno + 1)) Or 128
            VtNow(miparent.Index, mimid.Index) = value
            ' Only the clicked cell is compared with VtVal; the target cell's change does not set
            ' bulkcolor by itself.
            If VtNow(port, vtno) <> VtVal(port, vtno) Then
                bulkcolor = Color.Wheat
            End If
            Me.Redraw()
            m_IsEdited = CheckForConfig()           'preliminary check for edit
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetHp")
        End Try
    End Sub
    '======================================================================
    '  spe at slot level
    '======================================================================
    Private Sub Spe_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearSpe.Click
        Try
            Dim mi As MenuItem
            Dim cm As ContextMenu
            Dim index, port, pvtindex As Integer

            mi = CType(sender, MenuItem)
            cm = mi.GetContextMenu
            index = cm.SourceControl.TabIndex    'the spe control
            ' Only TabIndex 84 and 85 reach a case below: subtracting 83 yields 1 for side A and 2
            ' for side B, and port - 1 then indexes CbwPortNow as 0 or 1.
            port = index - 83                   'the port
            Select Case port
                Case 1
                    ' A paired slot value keeps the partner slot in its two low bits, so 234 And 3
                    ' = 2 clears SlotsBNow(2). No port is encoded because the partner is always on
                    ' the other side.
                    If (SlotsANow(0) <> 255) And ((SlotsANow(0) And 128) > 0) Then
                        pvtindex = SlotsANow(0) And 3
                        SlotsBNow(pvtindex) = 255
                    End If
                    If SlotsANow(0) <> 255 Then SlotsANow(0) = 255

                Case 2
                    If (SlotsBNow(0) <> 255) And ((SlotsBNow(0) And 128) > 0) Then
                        pvtindex = SlotsBNow(0) And 3
                        SlotsANow(pvtindex) = 255
                    End If
                    If SlotsBNow(0) <> 255 Then SlotsBNow(0) = 255
            End Select
            ' bulkcolor starts from bit 128 of this side's CbwPortNow (Silver when clear,
            ' Gainsboro when set) and is overridden with Wheat when either side's slot 0 differs
            ' from its loaded value.
            If (CbwPortNow(port - 1) And 128) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            If (SlotsANow(0) <> SlotsAVal(0)) Or (SlotsBNow(0) <> SlotsBVal(0)) Then
                ' m_IsEdited is only set to True here, never recomputed with CheckForConfig, so a
                ' True left by an earlier edit still raises OnValueChange.
                m_IsEdited = True
                bulkcolor = Color.Wheat
            End If

            Me.Redraw()
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearSPE")
        End Try
    End Sub
    '-----------------------------------------------------------
    '  STS at SPE level menu click
    '-----------------------------------------------------------
    Private Sub SpeSts_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SpeSts1.Click, _
     SpeSts2.Click, SpeSts3.Click
        Try
            Dim mi As MenuItem
            Dim cm As ContextMenu
            Dim index, port, value As Integer

            mi = CType(sender, MenuItem)
            cm = mi.GetContextMenu
            index = cm.SourceControl.TabIndex    'the spe control
            port = index - 83                   'the port
            ' Fills slot 0 of the clicked side with 96 plus the item's position, e.g. Index 2
            ' gives 98; bit 128 stays clear, so the clear handlers treat it as unpaired. An
            ' occupied slot 0 is left unchanged.
            value = mi.Index
            Select Case port
                Case 1
                    If SlotsANow(0) = 255 Then
                        SlotsANow(0) = 96 + value         'the sts
                    End If
                Case 2
                    If SlotsBNow(0) = 255 Then
                        SlotsBNow(0) = 96 + value         'the sts
                    End If
            End Select
            If (CbwPortNow(port - 1) And 128) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            If (SlotsANow(0) <> SlotsAVal(0)) Or (SlotsBNow(0) <> SlotsBVal(0)) Then
                m_IsEdited = True
                bulkcolor = Color.Wheat
            End If

            Me.Redraw()
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetSTS")
        End Try
    End Sub
    '-----------------------------------------------------------
    '  set virtual tributary port using subrate 5-6 (special command)
    '-----------------------------------------------------------
    Private Sub SpePort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SpePortA.Click, _
    SpePortB.Click
        Try
            Dim mi As MenuItem
            Dim cm As ContextMenu
            Dim index, port As Integer
            mi = CType(sender, MenuItem)
            cm = mi.GetContextMenu
            index = cm.SourceControl.TabIndex    'the spe control
            port = index - 83                   'the port
            ' Both sides' slot 0 become a pair whichever side was clicked and whatever they held:
            ' 232 And 3 = 0 and 228 And 3 = 0 each point at the other side's slot 0, so clearing
            ' either side through Spe_Click also empties the other. The clicked port only affects
            ' the colour.
            SlotsANow(0) = 232          'mark as subrate 5-6 port 0
            SlotsBNow(0) = 228          'mark as subrate 5-6 port 0
            If (CbwPortNow(port - 1) And 128) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            If (SlotsANow(0) <> SlotsAVal(0)) Or (SlotsBNow(0) <> SlotsBVal(0)) Then
                m_IsEdited = True
                bulkcolor = Color.Wheat
            End If

            Me.Redraw()
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetSPE")
        End Try
    End Sub
    '-----------------------------------------------------------
    '  set  from a 3ogs
    '-----------------------------------------------------------
    Private Sub SpePortSlot_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SpePortSlot1B.Click, _
    SpePortSlot1A.Click, SpePortSlot2B.Click, SpePortSlot3B.Click, _
    SpePortSlot4B.Click, SpePortSlot2A.Click, SpePortSlot3A.Click, _
    SpePortSlot4A.Click

        Try
            Dim mi As MenuItem
            Dim cm As ContextMenu
            Dim index, port, value As Integer

            mi = CType(sender, MenuItem)
            cm = mi.GetContextMenu
            index = cm.SourceControl.TabIndex    'the spe control
            port = index - 83                   'the port
            ' mi.Index is the slot on the other side to pair with, from 0 to 3. With side A and
            ' Index 2, SlotsBNow(2) becomes 228 (And 3 = 0, back to A slot 0) and SlotsANow(0)
            ' becomes 234 (And 3 = 2, to B slot 2), so Spe_Click or cbwClear_Click can release
            ' either end.
            value = mi.Index                    'the slot value

            Select Case port
                Case 1
                    ' Nothing is written unless slot 0 of the clicked side is empty, so an
                    ' existing assignment must be cleared first.
                    If SlotsANow(0) = 255 Then
                        SlotsBNow(value) = 228         'the slot as port 2 vc3
                        SlotsANow(0) = 232 + value          'the slot as subrate 5-6
                    End If

                Case 2
                    If SlotsBNow(0) = 255 Then
                        SlotsANow(value) = 232         'the slot as port 2 vc3
                        SlotsBNow(0) = 228 + value          'the slot as subrate 5-6
                    End If
            End Select
            If (CbwPortNow(port - 1) And 128) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            ' The edit test looks only at slot 0 of each side; the other-side slot written above
            ' is not compared.
            If (SlotsANow(0) <> SlotsAVal(0)) Or (SlotsBNow(0) <> SlotsBVal(0)) Then
                m_IsEdited = True
                bulkcolor = Color.Wheat
            End If

            Me.Redraw()
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetCBWslot")
        End Try
    End Sub
    '==============================================
    '   SLOT level  functions
    '==============================================
    '  Clear a slot in a port
    '-----------------------------------------------------------
    Private Sub cbwClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearCbwSlot.Click, _
    ClearCbwPort.Click
        Try
            Dim mi As MenuItem
            Dim cm As ContextMenu
            Dim index, port, slot, menuitemindex, pvtindex, i As Integer

            mi = CType(sender, MenuItem)
            menuitemindex = mi.Index
            cm = mi.GetContextMenu
            ' Slot controls start at TabIndex 1000 with four per port, so index = port * 4 + slot;
            ' e.g. 1006 decodes to port 1 (side B), slot 2.
            index = cm.SourceControl.TabIndex - 1000    'decode port and slot
            port = index \ 4                   'the port
            slot = index Mod 4

            ' The clicked item's position in its menu chooses the action: position 2 clears one
            ' slot, position 3 clears the port's four slots, and items at other positions change
            ' nothing here.
            Select Case menuitemindex
                'clear a slot in a port
                Case 2  'clear slot
                    Select Case port
                        Case 0
                            ' A paired slot releases its partner on the other side before being
                            ' emptied, using the two low bits as in Spe_Click.
                            If (SlotsANow(slot) <> 255) And ((SlotsANow(slot) And 128) > 0) Then
                                pvtindex = SlotsANow(slot) And 3
                                SlotsBNow(pvtindex) = 255
                            End If
                            SlotsANow(slot) = 255
                        Case 1
                            If (SlotsBNow(slot) <> 255) And ((SlotsBNow(slot) And 128) > 0) Then
                                pvtindex = SlotsBNow(slot) And 3
                                SlotsANow(pvtindex) = 255
                            End If
                            SlotsBNow(slot) = 255
                    End Select
                Case 3      ' clear port
                    Select Case port
                        Case 0
                            For i = 0 To 3
                                If (SlotsANow(i) <> 255) And ((SlotsANow(i) And 128) > 0) Then
                                    pvtindex = SlotsANow(i) And 3
                                    SlotsBNow(pvtindex) = 255
                                End If
                                SlotsANow(i) = 255
                            Next
                        Case 1
                            For i = 0 To 3
                                If (SlotsBNow(i) <> 255) And ((SlotsBNow(i) And 128) > 0) Then
                                    pvtindex = SlotsBNow(i) And 3
                                    SlotsANow(pvtindex) = 255
                                End If
                                SlotsBNow(i) = 255
                            Next
                    End Select
                    ' After a whole port is cleared, bulkcolor shows whether bit 1 of CbwPortNow
                    ' still matches its loaded value.
                    If (CbwPortNow(port) And 1) = (CbwPortVal(port) And 1) Then
                        bulkcolor = Color.Gainsboro
                    Else
                        bulkcolor = Color.Wheat
                    End If
            End Select
            ' Only the clicked slot is compared here; the final edit flag comes from
            ' CheckForConfig below, so this comparison mainly decides bulkcolor.
            Select Case port
                Case 0
                    If (SlotsANow(slot) <> SlotsAVal(slot)) Then
                        bulkcolor = Color.Wheat
                        m_IsEdited = True
                    End If
                Case 1
                    If (SlotsBNow(slot) <> SlotsBVal(slot)) Then
                        bulkcolor = Color.Wheat
                        m_IsEdited = True
                    End If
            End Select
            Me.Redraw()
            m_IsEdited = CheckForConfig()           'preliminary check for edit
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".cbwClear")
        End Try
    End Sub
    '-----------------------------------------------------------
    '  turn a cbw port on or off
    '-----------------------------------------------------------
    Private Sub AllowSlot1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AllowCbwSlot1.Click
        Try
            Dim mi As MenuItem
            Dim cm As ContextMenu
            Dim index, port, slot, vtportno, vttrportno As Integer

            mi = CType(sender, MenuItem)
            cm = mi.GetContextMenu
            index = cm.sourcecontrol.tabindex - 1000      'decode port and slot
            port = index \ 4                    'the port
            slot = index Mod 4

            ' Toggles the check mark, and the new state picks the branch. Checking clears bit 1 of
            ' CbwPortNow (And 254) and unchecking sets it (Or 1); this is the bit that
            ' ConfigSlotPortmenus and ConfigSlotPortSlotMenus test.
            mi.Checked = Not mi.Checked
            If mi.Checked Then                      'enabling the port
                CbwPortNow(port) = CbwPortNow(port) And 254     'mark port for enabled
                Select Case port
                    Case 0
                        ' Enabling empties the clicked slot on this side.
                        SlotsANow(slot) = 255
                    Case 1
                        SlotsBNow(slot) = 255
                End Select
                ' CBW port 0 drives VT row 1 and port 1 drives row 2. Cells 0 to 26 are restored
                ' from VtVal and cell 27 is emptied, so cell 27 never enters the pairing step
                ' below.
                For i As Integer = 0 To 27
                    If i < 27 Then
                        VtNow(port + 1, i) = VtVal(port + 1, i)
                    Else
                        VtNow(port + 1, i) = 255
                    End If
                    ' For each restored paired cell, the partner it names is rewritten to point
                    ' back; e.g. port 0 with i = 4 paired to (2,9) stores 128 + 32 + 5 = 165 in
                    ' VtNow(2,9).
                    If (VtNow(port + 1, i) <> 255) And ((VtNow(port + 1, i) And 128) <> 0) Then
                        vtportno = (VtNow(port + 1, i) And 96) / 32
                        vttrportno = (VtNow(port + 1, i) And 31) - 1
                        If vtportno < 3 And vttrportno < 28 Then
                            VtNow(vtportno, vttrportno) = 128 + 32 * (port + 1) + i + 1
                        Else
                            If i = 27 Then VtNow(port + 1, i) = 255
                        End If
                    End If
                Next
            Else                                    'disabling the cbw port
                ' Disabling sets bit 1 and puts back the slot's loaded value only if the slot is
                ' currently empty.
                CbwPortNow(port) = CbwPortNow(port) Or 1
                Select Case port
                    Case 0
                        If SlotsANow(slot) = 255 Then SlotsANow(slot) = SlotsAVal(slot)

                    Case 1
                        If SlotsBNow(slot) = 255 Then SlotsBNow(slot) = SlotsBVal(slot)
                End Select
                ' Every cell of the VT row is emptied, and any partner that is itself paired is
                ' released, as in ClearPort_Click.
                For i As Integer = 0 To 27
                    If (VtNow(port + 1, i) <> 255) And ((VtNow(port + 1, i) And 128) <> 0) Then
                        vtportno = (VtNow(port + 1, i) And 96) / 32
                        vttrportno = (VtNow(port + 1, i) And 31) - 1
                        If vtportno < 3 And vttrportno < 28 Then
                            If (VtNow(vtportno, vttrportno) <> 255) And ((VtNow(vtportno, vttrportno) And 128) <> 0) Then
                                VtNow(vtportno, vttrportno) = 255
                            End If
                        End If
                    End If
                    VtNow(port + 1, i) = 255
                Next
            End If
            ' The colour is Gainsboro when bit 1 matches its loaded value and Wheat otherwise; a
            ' slot that differs from its loaded value also forces Wheat.
            If (CbwPortNow(port) And 1) = (CbwPortVal(port) And 1) Then
                bulkcolor = Color.Gainsboro
            Else
                bulkcolor = Color.Wheat
            End If
            Select Case port
                Case 0
                    If (SlotsANow(slot) <> SlotsAVal(slot)) Then
                        bulkcolor = Color.Wheat
                        m_IsEdited = True
                    End If
                Case 1
                    If (SlotsBNow(slot) <> SlotsBVal(slot)) Then
                        bulkcolor = Color.Wheat
                        m_IsEdited = True
                    End If
            End Select

            Me.Redraw()
            m_IsEdited = CheckForConfig()           'preliminary check for edit
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".AllowSlot1click")
        End Try
    End Sub
    '-----------------------------------------------------------
    '  set subrate status
    '-----------------------------------------------------------
    Private Sub cbwSlotSts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbwSlotSts1.Click, _
    CbwSlotSts2.Click, CbwSlotSts3.Click
        Try
            Dim mi As MenuItem
            Dim cm As ContextMenu
            Dim index, port, slot, value As Integer

            mi = CType(sender, MenuItem)
            cm = mi.GetContextMenu
            ' Uses the same TabIndex - 1000 decoding as cbwClear_Click; an empty slot gets 96 plus
            ' the item's position and an occupied slot is left as is.
            index = cm.SourceControl.TabIndex - 1000    'the spe control
            port = index \ 4                   'the port
            slot = index Mod 4
            value = mi.Index
            Select Case port
                Case 0
                    If SlotsANow(slot) = 255 Then SlotsANow(slot) = 96 + value         'the sts
                Case 1
                    If SlotsBNow(slot) = 255 Then SlotsBNow(slot) = 96 + value         'the sts
            End Select
            ' Bit 128 of CbwPortNow(port) is read directly because this port is zero-based, while
            ' the SPE handlers use port - 1.
            If (CbwPortNow(port) And 128) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            ' The same slot number is compared on both sides, so a difference in the other side's
            ' slot of that number also marks the edit.
            If (SlotsANow(slot) <> SlotsAVal(slot)) Or (SlotsBNow(slot) <> SlotsBVal(slot)) Then
                m_IsEdited = True
                bulkcolor = Color.Wheat
            End If
            Me.Redraw()
            ' As in the SPE handlers, m_IsEdited is never cleared here, so an earlier True still
            ' raises OnValueChange.
            If m_IsEdited Then                      'possible edit
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetCBW_STS")
        End Try
    End Sub
End Class
