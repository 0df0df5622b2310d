' Context-menu click handlers of the valrevexTsiStm1a control edit three in-memory tables: TuNow,
' addressed as three rows by 21 columns, the four-entry port tables SlotsANow and SlotsBNow, and
' the per-port flag bytes in CbwPortNow. Each handler finds the entry it acts on from the TabIndex
' of the control that opened the menu and from the Index of the chosen menu item. Grid cells
' divide TabIndex by 21, the two port cells subtract 62, and slot cells subtract 1000 and divide
' by 4. In these tables &HFF marks an empty entry, and a set &H80 bit marks an entry that refers
' to a partner entry; most handlers write and clear such entries in pairs. After the change, the
' edited entry is compared with its saved counterpart (TuVal, SlotsAVal, SlotsBVal, CbwPortVal) to
' choose bulkcolor, Redraw is called, and OnValueChange is raised when an edit is flagged; most
' handlers send exceptions to PassError.
#Region "Imports"
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Math

Imports valrevexDefs.Structures
Imports VALREVEX.ExceptionHandling
Imports VALREVEX.valrevexObjects
Imports VALREVEX.Language
Imports VALREVEX.Defs
#End Region

Partial Public Class valrevexTsiStm1a
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Enables or hides the slot items of the port A and port B menus from the flag bytes
    ''' CbwPortNow(0) and CbwPortNow(1) and the current slot tables. A slot item is enabled only
    ''' when its flag byte has bit &amp;H8 set, its slot entry is empty (&amp;HFF) and the port
    ''' argument matches: 3 for the A items, 2 for the B items. Bit &amp;H1 additionally gates the
    ''' first slot item of each port.
    ''' </summary>
    Private Sub ConfigSlotPortSlotMenus(ByVal port As Integer)
        Try
            If (CbwPortNow(0) And &H8) = &H8 Then
                If (CbwPortNow(0) And &H1) = 0 Then
                    Me.SlotA1.Enabled = False
                Else
                    Me.SlotA1.Enabled = (SlotsANow(0) = &HFF And port = 3)
                End If
                Me.SlotA2.Enabled = (SlotsANow(1) = &HFF And port = 3)
                Me.SlotA3.Enabled = (SlotsANow(2) = &HFF And port = 3)
                ' Masking with &H30 leaves &H00, &H10, &H20 or &H30, so the fourth slot item is
                ' hidden only when both bits are set.
                If (CbwPortNow(0) And &H30) > &H20 Then
                    Me.SlotA4.Visible = False
                Else
                    Me.SlotA4.Visible = True
                    Me.SlotA4.Enabled = (SlotsANow(3) = &HFF And port = 3)
                End If
            Else
                ' With bit &H8 clear every A item is disabled, but SlotA4 keeps whatever
                ' visibility an earlier call gave it.
                Me.SlotA1.Enabled = False
                Me.SlotA2.Enabled = False
                Me.SlotA3.Enabled = False
                Me.SlotA4.Enabled = False
            End If
            ' Port B mirrors port A, using CbwPortNow(1), SlotsBNow and port 2.
            If (CbwPortNow(1) And &H8) = &H8 Then
                If (CbwPortNow(1) And &H1) = 0 Then
                    Me.SlotB1.Enabled = False
                Else
                    Me.SlotB1.Enabled = (SlotsBNow(0) = &HFF And port = 2)
                End If
                Me.SlotB2.Enabled = (SlotsBNow(1) = &HFF And port = 2)
                Me.SlotB3.Enabled = (SlotsBNow(2) = &HFF And port = 2)
                If (CbwPortNow(1) And &H30) > &H20 Then
                    Me.SlotB4.Visible = False
                Else
                    Me.SlotB4.Visible = True
                    Me.SlotB4.Enabled = (SlotsBNow(3) = &HFF And port = 2)
                End If
            Else
                Me.SlotB1.Enabled = False
                Me.SlotB2.Enabled = False
                Me.SlotB3.Enabled = False
                Me.SlotB4.Enabled = False
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".configSlotPortSlotMenus")
        End Try
    End Sub

#Region " AU Clear menu handlers"

    ''' <summary>
    ''' Empties one grid cell and, when that cell holds a link, also empties the partner cell if the
    ''' partner links too. The grid position comes from the TabIndex of the control the menu opened
    ''' on: TabIndex 45 gives row 2, column 3.
    ''' </summary>
    Private Sub ClearTu_Click(ByVal sender As Object, _
ByVal e As System.EventArgs) Handles ClearTu.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
            CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim row As Integer = ri \ 21
            Dim col As Integer = ri Mod 21
            If Not (TuNow(row, col) = &HFF) And Not ((TuNow(row, col) And &H80) = &H0) Then
                ' Bits &H60 hold the partner row: for a link value of &HC5, &HC5 And &H60 is &H40,
                ' divided by &H20 gives row 2, and &HC5 And &H1F gives column 5. The division is
                ' exact because the masked value is a multiple of 32.
                Dim r As Integer = CInt((TuNow(row, col) And &H60) / &H20)
                Dim c As Integer = TuNow(row, col) And &H1F
                ' Only a partner that is itself a link is cleared, so a plain value stored there
                ' is kept.
                If Not (TuNow(r, c) = &HFF) And Not ((TuNow(r, c) And &H80) = &H0) Then
                    TuNow(r, c) = &HFF
                End If
            End If
            ' The clicked cell is emptied whether or not it held a link.
            TuNow(row, col) = &HFF
            ' bulkcolor turns Wheat only when the emptied cell differs from its saved value in
            ' TuVal; otherwise it keeps its previous colour.
            If TuNow(row, col) <> TuVal(row, col) Then
                bulkcolor = Color.Wheat
            End If
            Redraw()
            ' checkForConfig decides whether the control now counts as edited; OnValueChange is
            ' raised only when it returns True.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearTu")
        End Try
    End Sub

    ''' <summary>
    ''' Empties the whole grid row of the clicked cell, clearing each linked partner first, then
    ''' flags the row through DisableTu before redrawing.
    ''' </summary>
    Private Sub ClearPort_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles ClearPort.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim row As Integer = ri \ 21
            Dim col As Integer = ri Mod 21
            ' The row check and the partner range check keep every write inside rows 0 to 2 and
            ' columns 0 to 20; a link whose &H60 bits give row 3 leaves its partner untouched.
            If row >= 0 AndAlso row < 3 Then
                Dim cr As Integer = 0
                Dim cc As Integer = 0
                Dim ci As Integer
                For ci = 0 To 20
                    If Not (TuNow(row, ci) = &HFF) And Not ((TuNow(row, ci) And &H80) = &H0) Then
                        cr = CInt((TuNow(row, ci) And &H60) / &H20)
                        cc = TuNow(row, ci) And &H1F
                        If cr >= 0 And cr < 3 AndAlso cc >= 0 And cc < 21 Then
                            If Not (TuNow(cr, cc) = &HFF) And Not ((TuNow(cr, cc) And &H80) = &H0) Then
                                TuNow(cr, cc) = &HFF
                            End If
                        End If
                    End If
                    ' The cell is emptied only after its link value has been read to find the
                    ' partner.
                    If TuNow(row, ci) <> &HFF Then TuNow(row, ci) = &HFF
                Next
                ' Only the clicked cell is compared with TuVal to choose the colour.
                If col >= 0 AndAlso col < 21 Then
                    If TuNow(row, col) <> TuVal(row, col) Then
                        bulkcolor = Color.Wheat
                    End If
                End If
            End If
            DisableTu(row) = True
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Empties all 63 grid cells, sets DisableTable and marks the control edited without consulting
    ''' checkForConfig, so OnValueChange is raised on every use. It has no Try block, so an
    ''' exception goes to the caller instead of PassError.
    ''' </summary>
    Private Sub ClearTable_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles ClearTable.Click
        Dim menuItem As System.Windows.Forms.MenuItem = _
            CType(sender, System.Windows.Forms.MenuItem)
        Dim cm As ContextMenu = menuItem.GetContextMenu()
        Dim ri As Integer = cm.SourceControl.TabIndex
        Dim row As Integer = ri \ 21
        Dim col As Integer = ri Mod 21
        Dim r As Integer = 0

        For r = 0 To 2
            For c As Integer = 0 To 20
                If TuNow(r, c) <> &HFF Then TuNow(r, c) = &HFF
                ' The test reads the clicked cell at each step, so Wheat is chosen if that cell
                ' differs from TuVal either before or after it is emptied.
                If TuNow(row, col) <> TuVal(row, col) Then
                    bulkcolor = Color.Wheat
                End If
            Next
        Next
        Redraw()
        DisableTable = True
        m_IsEdited = True
        If m_IsEdited Then RaiseEvent OnValueChange()
    End Sub


#End Region

#Region " AU Set menu handlers"

    ''' <summary>
    ''' Fills the whole row of the clicked cell with plain values 3 * column + the menu item's
    ''' Index. For Index 1 the row becomes 1, 4, 7 and so on up to 61; the largest possible value,
    ''' 62, stays below &amp;H80, so none of them reads as a link.
    ''' </summary>
    Private Sub Sts_Click(sender As Object, e As EventArgs) Handles Tug3.Click, Tug2.Click, Tug1.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim row As Integer = ri \ 21
            Dim col As Integer = ri Mod 21
            Dim c As Integer = menuItem.Index
            For r As Integer = 0 To 20
                TuNow(row, r) = 3 * r + c
            Next
            If TuNow(row, col) <> TuVal(row, col) Then
                bulkcolor = Color.Wheat
            End If
            Redraw()
            DisableTu(row) = True
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetSTS")
        End Try
    End Sub

    ''' <summary>
    ''' Links the clicked row column for column with the row given by the menu item's Index, writing
    ''' both directions. With clicked row 0 and Index 2, column 5 becomes &amp;H80 + 64 + 5 =
    ''' &amp;HC5 in row 0 and &amp;H80 + 0 + 5 = &amp;H85 in row 2. When Index equals the clicked
    ''' row, the second loop rewrites the same row and each cell links to itself.
    ''' </summary>
    Private Sub Hp_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles HpA.Click, HpB.Click, HpX.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim row As Integer = ri \ 21
            ' col holds a row number here: the Index of HpA, HpB or HpX picks the partner row.
            Dim col As Integer = menuItem.Index
            For ci As Integer = 0 To 20
                TuNow(row, ci) = &H80 + col * 32 + ci
                If TuNow(row, ci) <> TuVal(row, ci) Then
                    bulkcolor = Color.Wheat
                End If
            Next
            For ci As Integer = 0 To 20
                TuNow(col, ci) = &H80 + row * 32 + ci
                If TuNow(col, ci) <> TuVal(col, ci) Then
                    bulkcolor = Color.Wheat
                End If
            Next
            Redraw()
            DisableTu(row) = True
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetHP")
        End Try
    End Sub

    ''' <summary>
    ''' Sets one cell to a plain value built from a two-level submenu: 3 * the item's Index + the
    ''' parent item's Index. Parent 2, item 5 gives 17, the same value Sts_Click writes at column 5
    ''' for Index 2.
    ''' </summary>
    Private Sub vt_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs)
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim parentItem As System.Windows.Forms.MenuItem = _
                CType(menuItem.Parent, System.Windows.Forms.MenuItem)
            ' The context menu, and through it the clicked control, is reached through the parent
            ' item.
            Dim cm As ContextMenu = parentItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim row As Integer = ri \ 21
            Dim col As Integer = ri Mod 21
            Dim tu As Integer = 3 * menuItem.Index + parentItem.Index
            TuNow(row, col) = tu
            If TuNow(row, col) <> TuVal(row, col) Then
                bulkcolor = Color.Wheat
            End If
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetTu")
        End Try
    End Sub

    ''' <summary>
    ''' Links the clicked cell with the cell addressed by the submenu choice, parent Index as row
    ''' and item Index as column, and writes the back-link. Clicking row 0, column 3 and choosing
    ''' parent 1, item 7 stores &amp;HA7 at (0, 3) and &amp;H83 at (1, 7). Or gives the same result
    ''' as + here while the parent Index stays below 4 and the item Index below 32.
    ''' </summary>
    Private Sub vthp_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs)
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim parentItem As System.Windows.Forms.MenuItem = _
                CType(menuItem.Parent, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = parentItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim row As Integer = ri \ 21
            Dim col As Integer = ri Mod 21
            Dim tu As Integer = (parentItem.Index * 32 + menuItem.Index) Or &H80
            TuNow(row, col) = tu
            tu = (row * 32 + col) Or &H80
            TuNow(parentItem.Index, menuItem.Index) = tu
            ' Only the clicked cell is compared with TuVal; the change to the partner cell does
            ' not affect the colour.
            If TuNow(row, col) <> TuVal(row, col) Then
                bulkcolor = Color.Wheat
            End If
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetHp")
        End Try
    End Sub

    ''' <summary>
    ''' Empties slot 0 of port A or B, chosen by the TabIndex offset of 62 (TabIndex 63 is port 1,
    ''' A; 64 is port 2, B). When that entry is a link, it also empties the other port's slot named
    ''' by the entry's low two bits: for SlotsANow(0) = &amp;HEA, &amp;HEA And &amp;H3 is 2, so
    ''' SlotsBNow(2) is emptied.
    ''' </summary>
    Private Sub Spe_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles ClearTu3.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
            CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim port As Integer = ri - 62
            Select Case port
                Case 1
                    If Not (SlotsANow(0) = &HFF) And (SlotsANow(0) And &H80) > 0 Then
                        Dim s As Integer = SlotsANow(0) And &H3
                        SlotsBNow(s) = &HFF
                    End If
                    If SlotsANow(0) <> &HFF Then SlotsANow(0) = &HFF
                Case 2
                    If Not (SlotsBNow(0) = &HFF) And (SlotsBNow(0) And &H80) > 0 Then
                        Dim s As Integer = SlotsBNow(0) And &H3
                        SlotsANow(s) = &HFF
                    End If
                    If SlotsBNow(0) <> &HFF Then SlotsBNow(0) = &HFF
            End Select
            ' The flag byte's &H80 bit picks the base colour, Silver when clear and Gainsboro when
            ' set; Wheat replaces it below if slot 0 of either port differs from its saved value.
            If (CbwPortNow(port - 1) And &H80) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            ' When slot 0 differs, OnValueChange is raised here and once more after Redraw; this
            ' handler does not reset m_IsEdited, so a True left by an earlier edit also raises it
            ' after Redraw.
            If (SlotsANow(0) <> SlotsAVal(0)) Or (SlotsBNow(0) <> SlotsBVal(0)) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearTu3")
        End Try
    End Sub

    ''' <summary>
    ''' Puts the plain value &amp;H60 + Index (bit &amp;H80 clear, so not a link) into slot 0 of the
    ''' chosen port, but only if that slot is empty. Index 2 gives &amp;H62; an occupied slot is
    ''' left as it is.
    ''' </summary>
    Private Sub SpeSts_Click(sender As Object, e As EventArgs) Handles Tu3Tug3.Click, Tu3Tug2.Click, Tu3Tug1.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim port As Integer = ri - 62
            Dim sts As Integer = menuItem.Index
            Select Case port
                Case 1
                    If SlotsANow(0) = &HFF Then SlotsANow(0) = &H60 + sts
                Case 2
                    If SlotsBNow(0) = &HFF Then SlotsBNow(0) = &H60 + sts
            End Select
            If (CbwPortNow(port - 1) And &H80) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            If (SlotsANow(0) <> SlotsAVal(0)) Or (SlotsBNow(0) <> SlotsBVal(0)) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetSTS")
        End Try
    End Sub
    ''' <summary>
    ''' Links slot 0 of port A with slot 0 of port B whichever port control opened the menu.
    ''' &amp;HE8 and &amp;HE4 both have bit &amp;H80 set and low two bits 0, so each points at slot
    ''' 0 of the other port. The port number only selects the flag byte that sets the colour.
    ''' </summary>
    Private Sub SpePort_Click(sender As Object, e As EventArgs) Handles Tu3PortA.Click, Tu3PortB.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim port As Integer = ri - 62
            SlotsANow(0) = &HE8
            SlotsBNow(0) = &HE4
            If (CbwPortNow(port - 1) And &H80) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            If (SlotsANow(0) <> SlotsAVal(0)) Or (SlotsBNow(0) <> SlotsBVal(0)) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetSPE")
        End Try
    End Sub
    ''' <summary>
    ''' Links slot 0 of the chosen port with slot Index of the other port, but only when the chosen
    ''' slot 0 is empty. For port A and Index 2, SlotsANow(0) becomes &amp;HEA, whose low bits point
    ''' at B slot 2, and SlotsBNow(2) becomes &amp;HE4, pointing back at A slot 0. In each link
    ''' these handlers write, A entries carry &amp;H8 and B entries &amp;H4.
    ''' </summary>
    Private Sub SpePortSlot_Click(sender As Object, e As EventArgs) Handles Tu3PortSlot1A.Click, Tu3PortSlot2A.Click, Tu3PortSlot3A.Click, Tu3PortSlot4A.Click, Tu3PortSlot1B.Click, Tu3PortSlot2B.Click, Tu3PortSlot3B.Click, Tu3PortSlot4B.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex
            Dim port As Integer = ri - 62
            Dim slot As Integer = menuItem.Index
            Select Case port
                Case 1
                    If SlotsANow(0) = &HFF Then
                        SlotsBNow(slot) = &HE4
                        SlotsANow(0) = &HE8 + slot
                    End If
                Case 2
                    If SlotsBNow(0) = &HFF Then
                        SlotsANow(slot) = &HE8
                        SlotsBNow(0) = &HE4 + slot
                    End If
            End Select
            If (CbwPortNow(port - 1) And &H80) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            If (SlotsANow(0) <> SlotsAVal(0)) Or (SlotsBNow(0) <> SlotsBVal(0)) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetCBWslot")
        End Try
    End Sub

#End Region

#Region " CBW handlers"

    ''' <summary>
    ''' Slot cells are numbered from TabIndex 1000, four per port: TabIndex 1006 gives ri 6, row 1
    ''' (port B) and column 2. The plain value &amp;H60 + Index is written into that slot only when
    ''' it is empty.
    ''' </summary>
    Private Sub cbwSlotSts_Click(sender As Object, e As EventArgs) Handles CbwSlotTug3.Click, CbwSlotTug2.Click, CbwSlotTug1.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex - 1000
            Dim row As Integer = ri \ 4
            Dim col As Integer = ri Mod 4
            Dim sts As Integer = menuItem.Index
            Select Case row
                Case 0
                    If SlotsANow(col) = &HFF Then SlotsANow(col) = &H60 + sts
                Case 1
                    If SlotsBNow(col) = &HFF Then SlotsBNow(col) = &H60 + sts
            End Select
            If (CbwPortNow(row) And &H80) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            ' Both ports' entries at the same column are compared, although only the clicked
            ' port's entry can change here.
            If (SlotsANow(col) <> SlotsAVal(col)) Or (SlotsBNow(col) <> SlotsBVal(col)) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetCBW_STS")
        End Try
    End Sub
    ''' <summary>
    ''' Links the clicked slot with slot 0 of the other port, overwriting both entries. For port A,
    ''' column 3, SlotsBNow(0) becomes &amp;HE7, whose low bits point at A slot 3, and SlotsANow(3)
    ''' becomes &amp;HE8, pointing at B slot 0.
    ''' </summary>
    Private Sub cbwSlotSpe_Click(sender As Object, e As EventArgs) Handles CbwSlotTu3A.Click, CbwSlotTu3B.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = _
                    CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex - 1000
            Dim row As Integer = ri \ 4
            Dim col As Integer = ri Mod 4
            Dim sp As Integer
            Select Case row
                Case 0
                    sp = &HE4 + col
                    SlotsBNow(0) = sp
                    sp = &HE8
                    SlotsANow(col) = sp
                Case 1
                    sp = &HE8 + col
                    SlotsANow(0) = sp
                    sp = &HE4
                    SlotsBNow(col) = sp
            End Select
            If (CbwPortNow(row) And &H80) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            ' Only column col of each port is compared, so the write to slot 0 of the other port
            ' is not checked when col is not 0.
            If (SlotsANow(col) <> SlotsAVal(col)) Or (SlotsBNow(col) <> SlotsBVal(col)) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetSTS")
        End Try
    End Sub

    ''' <summary>
    ''' The menu item's position sets the scope. Index 2 empties the clicked slot and its linked
    ''' partner in the other port, and Index 3 empties all four slots of the clicked port and their
    ''' partners. Any other Index changes no slot and only refreshes the colour and edit state.
    ''' </summary>
    Private Sub cbwClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearCbwPort.Click, ClearCbwSlot.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu
            Dim ri, row, col As Integer
            Dim item As Integer = menuItem.Index
            ri = cm.SourceControl.TabIndex - 1000
            row = ri \ 4
            col = ri Mod 4
            Select Case item
                Case 2
                    Select Case row
                        Case 0
                            If Not (SlotsANow(col) = &HFF) And (SlotsANow(col) And &H80) > 0 Then
                                Dim s As Integer = SlotsANow(col) And &H3
                                SlotsBNow(s) = &HFF
                            End If
                            SlotsANow(col) = &HFF
                        Case 1
                            If Not (SlotsBNow(col) = &HFF) And (SlotsBNow(col) And &H80) > 0 Then
                                Dim s As Integer = SlotsBNow(col) And &H3
                                SlotsANow(s) = &HFF
                            End If
                            SlotsBNow(col) = &HFF
                    End Select
                Case 3
                    Select Case row
                        Case 0
                            For ci As Integer = 0 To 3
                                If Not (SlotsANow(ci) = &HFF) And (SlotsANow(ci) And &H80) > 0 Then
                                    Dim s As Integer = SlotsANow(ci) And &H3
                                    SlotsBNow(s) = &HFF
                                End If
                                SlotsANow(ci) = &HFF
                            Next
                        Case 1
                            For ci As Integer = 0 To 3
                                If Not (SlotsBNow(ci) = &HFF) And (SlotsBNow(ci) And &H80) > 0 Then
                                    Dim s As Integer = SlotsBNow(ci) And &H3
                                    SlotsANow(s) = &HFF
                                End If
                                SlotsBNow(ci) = &HFF
                            Next
                    End Select
                    ' After a whole-port clear, the colour shows whether bit &H1 of the flag byte
                    ' still matches its saved value; the comparison below can still turn it Wheat.
                    If (CbwPortNow(row) And &H1) = (CbwPortVal(row) And &H1) Then
                        bulkcolor = Color.Gainsboro
                    Else
                        bulkcolor = Color.Wheat
                    End If
            End Select
            Select Case row
                Case 0
                    If SlotsANow(col) <> SlotsAVal(col) Then
                        bulkcolor = Color.Wheat
                        m_IsEdited = True
                    End If
                Case 1
                    If SlotsBNow(col) <> SlotsBVal(col) Then
                        bulkcolor = Color.Wheat
                        m_IsEdited = True
                    End If
            End Select
            Redraw()
            ' checkForConfig has the final say on m_IsEdited and replaces the value set by the
            ' comparison above.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cbwClear")
        End Try
    End Sub


    ''' <summary>
    ''' Toggles the item's check mark and switches slot col of the clicked port between two states.
    ''' Bit &amp;H1 of CbwPortNow(row), the bit ConfigSlotPortSlotMenus reads for the first slot
    ''' item, changes with it. Port row 0 drives grid row 1 and port row 1 drives grid row 2.
    ''' </summary>
    Private Sub AllowSlot1_Click(sender As Object, e As EventArgs) Handles AllowCbwSlot1.Click
        Try
            Dim menuItem As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim cm As ContextMenu = menuItem.GetContextMenu()
            Dim ri As Integer = cm.SourceControl.TabIndex - 1000
            Dim row As Integer = ri \ 4
            Dim col As Integer = ri Mod 4
            menuItem.Checked = Not menuItem.Checked
            If menuItem.Checked Then
                ' Checking clears bit &H1, since the mask &HFE keeps the other bits, and empties
                ' the slot. It then restores grid columns 0 to 19 from TuVal and empties column
                ' 20.
                CbwPortNow(row) = CbwPortNow(row) And &HFE
                Select Case row
                    Case 0
                        SlotsANow(col) = &HFF
                    Case 1
                        SlotsBNow(col) = &HFF
                End Select
                For ci As Integer = 0 To 20
                    If ci < 20 Then
                        TuNow(row + 1, ci) = TuVal(row + 1, ci)
                    Else
                        TuNow(row + 1, ci) = &HFF
                    End If
                    ' Each restored link gets its back-link rewritten in the partner cell, so both
                    ' halves of the pair agree even if the partner changed after the values were
                    ' saved.
                    If Not (TuNow(row + 1, ci) = &HFF) And Not ((TuNow(row + 1, ci) And &H80) = &H0) Then
                        Dim r As Integer = CInt((TuNow(row + 1, ci) And &H60) / &H20)
                        ' The low five bits are read as a zero-based column. For example, &HA6
                        ' gives row 1, column 6.
                        Dim c As Integer = (TuNow(row + 1, ci) And &H1F)
                        ' A partner row of 3 lies outside the grid, so no back-link is written for
                        ' it.
                        If r < 3 Then
                            TuNow(r, c) = &H80 + 32 * (row + 1) + ci
                        ElseIf ci = 20 Then
                            TuNow(row + 1, ci) = &HFF
                        End If
                    End If
                Next
            Else
                ' Unchecking sets bit &H1, refills the slot from its saved value only if it is
                ' empty, and then empties the whole grid row together with its partners.
                CbwPortNow(row) = CbwPortNow(row) Or &H1
                Select Case row
                    Case 0
                        If SlotsANow(col) = &HFF Then
                            SlotsANow(col) = SlotsAVal(col)
                        End If
                    Case 1
                        If SlotsBNow(col) = &HFF Then
                            SlotsBNow(col) = SlotsBVal(col)
                        End If
                End Select
                For ci As Integer = 0 To 20
                    ' Partners are emptied before the row itself, reading the low five bits as a
                    ' zero-based column.
                    If Not (TuNow(row + 1, ci) = &HFF) And Not ((TuNow(row + 1, ci) And &H80) = &H0) Then
                        Dim r As Integer = CInt((TuNow(row + 1, ci) And &H60) / &H20)
                        Dim c As Integer = (TuNow(row + 1, ci) And &H1F)
                        If Not (TuNow(r, c) = &HFF) And Not ((TuNow(r, c) And &H80) = &H0) Then
                            TuNow(r, c) = &HFF
                        End If
                    End If
                    TuNow(row + 1, ci) = &HFF
                Next
            End If
            ' The colour first follows bit &H1 against CbwPortVal, then turns Wheat if the slot
            ' itself differs from its saved value.
            If (CbwPortNow(row) And &H1) = (CbwPortVal(row) And &H1) Then
                bulkcolor = Color.Gainsboro
            Else
                bulkcolor = Color.Wheat
            End If
            Select Case row
                Case 0
                    If SlotsANow(col) <> SlotsAVal(col) Then
                        bulkcolor = Color.Wheat
                        m_IsEdited = True
                    End If
                Case 1
                    If SlotsBNow(col) <> SlotsBVal(col) Then
                        bulkcolor = Color.Wheat
                        m_IsEdited = True
                    End If
            End Select
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AllowSlot1click")
        End Try
    End Sub

#End Region

End Class
