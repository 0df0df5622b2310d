Imports ValrevexObjects

Partial Public Class valrevexTsiOC3a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    Private Sub BulkEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        '==================================================
        '==================================================
        Dim ts As String = ""
        Dim port As Integer
        Dim myCombo As ComboBox
        Try
            ' The colour is saved before highlighting so that BulkLeave can put it back.
            bulkcolor = sender.backcolor
            ' Bulk controls carry TabIndex 84 to 86. TabIndex 85 gives port 1, shown as "CBW-B",
            ' and reads CbwCombos(2).
            port = sender.TabIndex - 84
            myCombo = CbwCombos(port + 1)
            ' Disabled ports stay unhighlighted, but BulkLeave still restores the saved colour.
            If myCombo.Text <> "Disabled" Then sender.BackColor = Color.Yellow
            ts = "CBW-" & Chr(port + 65) & " = " & myCombo.Text & ", " & sender.text & vbCrLf & vbCrLf & _
                "Use Right-Click to edit"
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC3.BulkEnter")
        End Try
        ' Raised even after an exception, in which case the help text may be empty.
        RaiseEvent OnHelpDescriptionChange(ts)
    End Sub
    Private Sub BulkLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        '==================================================
        '==================================================
        If bulkcolor.Equals(Color.Gainsboro) Then bulkcolor = Color.Silver
        ' A saved Gainsboro was turned into Silver just above, so such a control comes back Silver
        ' rather than Gainsboro.
        sender.backcolor = bulkcolor
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    Private Sub SlotEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        '==================================================
        '==================================================
        Dim ts As String = ""
        Dim port As Integer
        Dim slot As Integer
        Dim idx As Integer

        Try
            bulkcolor = sender.backcolor
            sender.BackColor = Color.Yellow
            ' Slot controls carry TabIndex 1000 + port * 4 + slot index. For example, 1006 gives
            ' port 1 and slot 3, shown as "CBW-B Slot#3".
            idx = sender.TabIndex - 1000
            port = idx \ 4
            slot = idx Mod 4 + 1
            ts = "CBW-" & Chr(port + 65) & " Slot#" & slot
            ' "Clear" and "VT" are states; any other button text is taken as the name of the
            ' connected target.
            If sender.text = "Clear" Then ts = ts & " is not assigned to a STS-1" _
                Else If sender.text = "VT" Then ts = ts & " is set to VT mode" _
                    Else ts = ts & " is connected to " & sender.text
            ts = ts & vbCrLf & vbCrLf & _
                "Use Right-Click to edit"
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC3.SlotEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(ts)
    End Sub
    Private Sub SlotLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        '==================================================
        '==================================================
        If bulkcolor.Equals(Color.Gainsboro) Then bulkcolor = Color.Silver
        sender.backcolor = bulkcolor
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    Private Sub CbwEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwA.DisplayMemberChanged, cbwB.MouseEnter, cbwA.MouseEnter
        '=============================================================
        '=============================================================
        ' Called when mouse enters one of the CBW comboBoxes
        '=============================================================
        Dim cbw As ComboBox
        Try
            cbw = sender
            Dim idx As Integer = cbw.TabIndex
            Dim drprt As String = cbw.Text
            ' TabIndex 0 gives "CBW-A". Text with no matching Case below shows only this header
            ' line.
            Dim ts As String = "CBW-" & Chr(65 + idx) & " = " & drprt & vbCrLf
            Dim hs As String = ""
            Select Case drprt
                Case "Disabled" : hs = "This configurable bandwidth (CBW) port is disabled."
                Case "VT Drop" : hs = "This port can drop up to 28 VT1.5s to a SPE-JIF unit."
                Case "VT Tie" : hs = "This port can tie up to 28 VT1.5s to another ring via SPE/CBW port cable."
                Case "SPE Drop" : hs = "This CBW port will drop a bulk filled STS-1 to a SPE Unit (ie. DS3, VM40)."
                Case "SPE Tie" : hs = "This CBW port connects to another ring at a JMUX unit.  The payload on the CBW Tie must be bulk filled STS-1 (ie DS3, VM40)."
                Case "CBW-4" : hs = "This CBW port is configured to drop up to 4 STS-1s"
            End Select
            RaiseEvent OnHelpDescriptionChange(ts & hs)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwEnter")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub
    Private Sub CbwLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwB.MouseLeave, cbwA.MouseLeave
        '=============================================================
        '=============================================================
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


    '=============================================================
    '=============================================================
    ' Context Menus in OC3 Display Control
    '=============================================================
    '=============================================================


    ' STS-3c Port VT Editor
    Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmVtConfig.Popup
        '--------------------------------------------------------------
        '--------------------------------------------------------------
        ' This routine applies to ports A, B, C
        ' TabStop: 0 to 84, 2000s
        ' 0 -> 27 VT-A
        ' 28 -> 55  VT-B
        ' 56 -> 83  VT-C
        ' X, 1 -> 4 to STS-1-1 -> STS-1-4
        ' Tabstop: 2011 -> 2014
        '--------------------------------------------------------------
        Dim cm As ContextMenu
        Dim port, idx, slot As Integer
        Dim s As String = ""
        Dim letter As String

        Try
            cm = sender
            idx = cm.SourceControl.TabIndex
            ' 28 VT1.5 slots per port. For example, TabIndex 30 gives port 1 and slot 3, shown as
            ' "A,3"; indexes 0 to 27 fall on port 0, which is labelled X.
            port = idx \ 28
            slot = idx Mod 28 + 1
            If port = 0 Then
                letter = "X"
                s = "Port "
            Else
                letter = Chr(64 + port)
                s = "CBW-"
            End If
            '  Call the procedures to configure the menus
            ClearVt.Text = "Clear " & letter & "," & slot
            EditVT.Text = "Connect " & letter & "," & slot & " to"
            HpVt.Text = "Hairpin " & letter & "," & slot & " to"
            ClearPort.Text = "Clear " & s & letter
            dropsts.Text = "Connect " & s & letter & " to"
            HpPort.Text = "Hairpin " & s & letter & " to"

            ' The slot is passed zero-based.
            ClearVt.Enabled = PortVtOccupied(port, slot - 1)
            ' The first = assigns and the second compares, because = binds tighter than AndAlso.
            ' Connect is offered only when this VT slot is empty and some STS-1 still has a free
            ' VT, so Connect and Clear are never enabled together.
            EditVT.Enabled = ClearVt.Enabled = False AndAlso AnyVtStsAnyFree()
            HpVt.Enabled = ClearVt.Enabled = False AndAlso OtherVtPortAnyFree(port)

            '----------------------------------------------
            ' VT Port, STS -> disable if occupied
            ClearPort.Enabled = PortAnyVtsOccupied(port)
            ' Whole-port actions need an STS-1 or another port whose VTs are all free, not just
            ' one.
            DropSts.Enabled = ClearPort.Enabled = False AndAlso AnyVtStsAllFree()
            HpPort.Enabled = ClearPort.Enabled = False AndAlso OtherVtportAllFree(port)
            ' These run after the top-level items are set, so that the cascades reflect the same
            ' occupancy state.
            ConfigVtStsMenus(EditVT)
            ConfigVtPortMenus(HpVt, port)
            ConfigVtMenus()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmPortPopup")
        End Try
    End Sub

    ' STS-3c Port STS-1 Config for VT
    Private Sub ConfigVtStsMenus(ByVal myMenu As MenuItem)
        '===============================================================================
        '===============================================================================
        ' These are the items when we connect or hairpin VT-A1" to "
        ' to STS-1-x
        ' we need to find out what STS-1's are free for this VT port
        Dim i As Integer
        Try
            ' This assumes the first three children of the menu are the three STS-1 targets in
            ' order.
            For i = 0 To 2      '(we only have 3)
                myMenu.menuitems(i).Enabled = VtStsAnyFree(i)
            Next
            '---------------------------------------------
            ' Now the VT ports
            configVtPortStsMenus()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".configVtStsMenus")
        End Try
    End Sub

    ' STS-3c Port VT Ports Config for VT
    Private Sub ConfigVtPortMenus(ByVal myMenu As MenuItem, ByVal port As Integer)
        '===========================================================
        '===========================================================
        ' These are the items when we connect or hairpin VT-A1" to "
        ' to VT-Port-Slot" to "
        ' we need to find out what VT port the menuItem
        ' clicked on and the VT ports which are available
        Dim s(2) As String
        Dim i, j As Integer
        Try
            For i = 0 To 2      ' Port id (X,A,B)
                If i > 0 Then
                    ' Bit 8 set means the port is assigned as CBW. j can only be 0 or 8, so one of
                    ' the two branches below always runs.
                    j = CbwPortNow(i - 1) And 8
                    If j = 0 Then
                        s(i - 1) = "CBW-" & Chr(64 + i)     ' not a STS-3c yet
                    ElseIf j = 8 Then
                        s(i - 1) = "CBW-" & Chr(64 + i) & " (Slot 1)"  ' Shows as Port Id (a,B,C) in STS-1 mode
                    End If
                    ' Item 0 (X) keeps its designer text; s is filled only for A and B.
                    myMenu.MenuItems(i).Text = s(i - 1)
                End If
                ' port <> i keeps a port from being offered as a hairpin target to itself.
                myMenu.MenuItems(i).Enabled = port <> i AndAlso VtPortAnyFree(i)
            Next
            '---------------------------------------------
            ' Now the VT ports
            configVtPortPortMenus(port)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".configVtPortMenus")
        End Try
    End Sub

    ' STS-3c Port VT Config for STS-1 Port
    Private Sub ConfigVtPortStsMenus()
        '===============================================================
        ' Called from configVtStsMenus
        '===============================================================
        Try
            ' Unlike the per-slot items, a whole-port target needs every VT of the STS-1 free.
            Sts1.Enabled = VtStsAllFree(0)
            Sts2.Enabled = VtStsAllFree(1)
            Sts3.Enabled = VtStsAllFree(2)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".configVtPortStsMenus")
        End Try
    End Sub

    ' STS-3c Port VT Config for VT - Port
    Private Sub ConfigVtPortPortMenus(ByVal port As Integer)
        '===============================================================
        '===============================================================
        ' Called from configVtPortMenus
        '===============================================================
        Try
            If (CbwPortNow(0) And 8) = 8 Then
                HpA.Text = "CBW-A "
            Else
                HpA.Text = "CBW-A "
            End If
            If (CbwPortNow(1) And 8) = 8 Then
                HpB.Text = "CBW-B "
            Else
                HpB.Text = "CBW-B "
            End If
            ' Indexes 0, 1 and 2 are X, A and B, and the source port is always excluded.
            hpX.Enabled = port <> 0 AndAlso VtPortAllFree(0)
            hpA.Enabled = port <> 1 AndAlso VtPortAllFree(1)
            hpB.Enabled = port <> 2 AndAlso VtPortAllFree(2)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".configVtPortPort")
        End Try
    End Sub

    ' STS-3c Port STS-1 & VT Port-Slots
    Private Sub ConfigVtMenus()
        '===============================================================
        '===============================================================
        ' Called from cmPort.Popup
        ' Is used to set up menu when connecting a STS-3c port-string-pt
        ' to a VT Port-Slot
        '===============================================================
        Dim Path As Menuitem
        ' The menu Index values are used as data indexes, so the submenu order must match the STS
        ' and VT order.
        Dim Menu As Menuitem

        Dim p, s, v As Integer
        ' No Try here, so an exception reaches the handler in cmPort_Popup.
        For Each Path In EditVt.MenuItems
            p = Path.Index
            For Each Menu In Path.MenuItems
                v = Menu.Index
                Menu.Enabled = VtStsVtFree(p, v)
            Next
        Next
        '----------------------------------------------
        For Each Path In HpVt.MenuItems
            p = Path.Index
            For Each Menu In Path.MenuItems
                v = Menu.Index
                Menu.Enabled = VtPortVtFree(p, v)
            Next
        Next
    End Sub

    ' End STS-3c Port, STS-3c STS-1
    Private Sub cmSpeConfig_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSpeConfig.Popup
        '--------------------------------------------------------------
        Dim cm As ContextMenu
        Dim idx As Integer
        Dim ch As String
        Try
            cm = sender
            idx = cm.SourceControl.TabIndex     ' 
            ' Bulk controls carry TabIndex 84 to 86, so 85 gives port 1 and the letter "B". The
            ' Spe and CBW checks below take port + 1, where 0 is the SPE position.
            Dim port As Integer = idx - 84      '0,1,2  (A, B, C)
            ch = Chr(65 + port) ' Port id
            EditSpe.Text = "Connect " & "CBW-" & ch & " to"
            HpSpe.Text = "Hairpin " & "CBW-" & ch & " to"
            ClearSpe.Text = "Clear " & "CBW-" & ch

            ' Clear and Connect exclude each other in the same way as in cmPort_Popup.
            ClearSpe.Enabled = SpePortOccupied(port + 1)
            EditSpe.Enabled = ClearSpe.Enabled = False AndAlso AnySpeStsFree()  ' and they exist
            HpSpe.Enabled = (ClearSpe.Enabled = False AndAlso otherSpePortFree(port + 1))

            ConfigSpeStsMenus(port + 1)      ' Sets "Connect/Hairpin STS/STS to x/x menus
            ConfigSpePortMenus(port + 1)     ' Sets "Connect/Hairpiin CBW-a to STS/STS menus

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmSpeConfig.Popup")
        End Try
    End Sub
    ' End STS-3c, STS-1 "Hairpin/Connect STS-1 to nnn
    Private Sub ConfigSpeStsMenus(ByVal port As Integer)
        '--------------------------------------------------------------
        ' Called from cmSpeConfig.Popup
        ' Sets the STS-1 "STS-n to / Hairpin STS-n to" menus for an
        ' SLN port
        '--------------------------------------------------------------
        Try
            SpeSts1.Enabled = SpeStsFree(0)
            SpeSts2.Enabled = SpeStsFree(1)
            SpeSts3.Enabled = SpeStsFree(2)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmSpeConfig.Popup")
        End Try
    End Sub
    ' End STS-3c, STS-1 "Hairpin/Connect CBW-a to nnn
    Private Sub ConfigSpePortMenus(ByVal port As Integer)
        '--------------------------------------------------------------
        '--------------------------------------------------------------
        Try
            ' CBW-a to nnn
            ' mode = 0, mode =1 if unassigned CBW port
            ' mode = 8, mode = 9 if recently assigned to CBW port
            ' Port A ------------------------------
            Select Case CbwPortNow(0) And 137   ' Any the "bulk" bits ON?
                ' Bit 1 marks the port as transporting an STS-1, bit 8 marks it as assigned as
                ' CBW, and any value with bit 128 set lands in the bulk filled case.
                Case 0                          ' No Bulk bits on, this is "Unassigned"
                    SpePortA.Visible = True
                    SpeCbwA.Visible = False
                    SpePortA.Enabled = False
                Case 1                          ' Unassigned but assigned to STS-1 port
                    SpePortA.Visible = True
                    SpeCbwA.Visible = False
                    ' Here port is the 1-based value passed from cmSpeConfig_Popup, so port = 2
                    ' means the popup came from the second CBW control. A slot value of 255 is
                    ' treated as free.
                    SpePortA.Enabled = port = 2 AndAlso SlotsANow(0) = 255  ' Local SPE port, or CBW port 0
                Case 8                          ' Assigned as CBW, STS-1 not assigned selected
                    SpePortA.Visible = False
                    SpeCbwA.Visible = True
                    SpeCBWA.Enabled = port = 2 AndAlso CbwAnySlotFree(1)    '0=SPE, 1=CBW-A,2=CBW-B
                Case 9                          ' Recently assigned as CBW, neither
                    SpePortA.Visible = False
                    SpeCbwA.Visible = True
                    SpeCBWA.Enabled = port = 2 AndAlso CbwAnySlotFree(1)    '0=SPE, 1=CBW-A,2=CBW-B
                Case 128, 129, 136, 137       'bulk filled
                    SpePortA.Visible = True
                    SpeCbwA.Visible = False
                    SpePortA.Enabled = False
            End Select
            ' Port B ------------------------------
            Select Case CbwPortNow(1) And 137
                Case 0                          ' No Bulk bits on, this is "Unassigned"
                    SpePortB.Visible = True
                    SpeCbwB.Visible = False
                    SpePortB.Enabled = False
                Case 1                          ' Unassigned but assigned to STS-1 port
                    SpePortB.Visible = True
                    SpeCbwB.Visible = False
                    SpePortB.Enabled = port = 1 AndAlso SlotsBNow(0) = 255
                Case 8                          ' Assigned as CBW, STS-1 not assigned selected
                    SpePortB.Visible = False
                    SpeCbwB.Visible = True
                    SpeCBWB.Enabled = port = 1 AndAlso CbwAnySlotFree(2)  '0=SPE, 1=CBW-A,2=CBW-B
                Case 9                          ' Recently assigned as CBW, neither
                    SpePortB.Visible = False
                    SpeCbwB.Visible = True
                    SpeCBWB.Enabled = port = 1 AndAlso CbwAnySlotFree(2)    '0=SPE, 1=CBW-A,2=CBW-B
                Case 128, 129, 136, 137       'bulk filled
                    SpePortB.Visible = True
                    SpeCbwB.Visible = False
                    SpePortB.Enabled = False
            End Select
            ConfigSpePortSlotMenus(port)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmSpeConfig.Popup")
        End Try
    End Sub

    Private Sub ConfigSpePortSlotMenus(ByVal port As Integer)
        '--------------------------------------------------------------
        ' Configures the "Connect/Hairpin CBW-a to SLn-1" menu items 
        '--------------------------------------------------------------
        Try

            ' we need to drop VT1.5-nn to CBW-a
            If (CbwPortNow(0) And 8) = 8 Then
                ' With bit 1 clear, slot 1 does not carry an STS-1 and cannot be targeted.
                If (CbwPortNow(0) And 1) = 0 Then    ' 1 set if transporting STS-1
                    SpePortSlot1a.Enabled = False
                Else
                    SpePortSlot1a.Enabled = (SlotsANow(0) = 255) And port = 2
                End If
                SpePortSlot2a.Enabled = (SlotsANow(1) = 255) And port = 2
                SpePortSlot3a.Enabled = (SlotsANow(2) = 255) And port = 2
                ' Masking with 48 leaves 0, 16, 32 or 48, so only 48 is greater than 32 and hides
                ' slot 4. A value of 32 keeps it shown.
                If (CbwPortNow(0) And 48) > 32 Then   ' 48 bits = #of STS-1s, if >32, OC3
                    ' A hidden slot 4 keeps whatever Enabled state it had from an earlier popup.
                    SpePortSlot4a.Visible = False
                Else
                    SpePortSlot4a.Visible = True
                    SpePortSlot4a.Enabled = (SlotsANow(3) = 255) And port = 2
                End If
            Else
                ' Visibility of slot 4 is not reset here; only Enabled is.
                SpePortSlot1a.Enabled = False
                SpePortSlot2a.Enabled = False
                SpePortSlot3a.Enabled = False
                SpePortSlot4a.Enabled = False
            End If

            ' we need to drop VT1.5-nn to CBW-b
            If (CbwPortNow(1) And 8) = 8 Then
                If (CbwPortNow(1) And 1) = 0 Then    ' 1 set if transporting STS-1
                    SpePortSlot1b.Enabled = False
                Else
                    SpePortSlot1b.Enabled = (SlotsBNow(0) = 255) And port = 1
                End If
                SpePortSlot2b.Enabled = (SlotsBNow(1) = 255) And port = 1
                SpePortSlot3b.Enabled = (SlotsBNow(2) = 255) And port = 1
                If (CbwPortNow(1) And 48) > 32 Then   ' 48 bits = #of STS-1s, if >32, OC3
                    SpePortSlot4b.Visible = False
                Else
                    SpePortSlot4b.Visible = True
                    SpePortSlot4b.Enabled = (SlotsBNow(3) = 255) And port = 1
                End If
            Else
                SpePortSlot1b.Enabled = False
                SpePortSlot2b.Enabled = False
                SpePortSlot3b.Enabled = False
                SpePortSlot4b.Enabled = False
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".configSpePortSlot")
        End Try
    End Sub

#Region "CBW CONFIG"
    '=============================================================
    '=============================================================
    ' CBW Port CBW-a-n VT Port Slot Popup)
    ' Right-click menu to configure a CBW port to VT or STS-1
    '=============================================================
    '=============================================================
    Private Sub cmSlotConfig_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSlotConfig.Popup
        '---------------------------------------------------------------------------------
        ' Called when user clicks on a right button while hovering over a 
        ' Combo Port-String-Pt component 
        ' Is used to set up menu b4 showing contextMenu1
        '---------------------------------------------------------------------------------
        Dim cm As ContextMenu
        Dim idx, port, slot As Integer
        Dim port_s As String
        Try
            cm = sender
            ' Slot controls carry TabIndex 1000 + port * 4 + slot. For example, 1005 gives port 1
            ' and slot 1, which is shown as "CBW-B, Slot 2".
            idx = cm.SourceControl.TabIndex - 1000
            port = idx \ 4  ' Port No
            ' Zero-based here, unlike SlotEnter, which adds 1 before using it.
            slot = idx Mod 4    ' SLn No - 1
            '---------------------------------------------------------------
            ' Set up CBW menu items
            port_s = Chr(65 + port)
            EditCbwSlot.Text = "Connect CBW-" & port_s & ", Slot " & slot + 1 & " to"
            HpCbwSlot.Text = "Hairpin CBW-" & port_s & ", Slot " & slot + 1 & " to"
            ClearCbwSlot.Text = "Clear CBW-" & port_s & " Slot " & slot + 1
            ClearCbwPort.Text = "Clear CBW-" & port_s

            ' Checked means bit 1 is clear. Only slot 1's menu can change it.
            AllowCbwSlot1.Checked = (CbwPortNow(port) And 1) = 0
            AllowCbwSlot1.Enabled = slot = 0

            ' Slot 1 cannot be used while bit 1 is clear, so every action on it is switched off.
            If slot = 0 And (CbwPortNow(port) And 1) = 0 Then     ' Then this one is not set
                ClearCbwSlot.Enabled = False
                ClearCbwPort.Enabled = False
                EditCbwSlot.Enabled = False
                HpCbwSlot.Enabled = False
            Else    ' Then we are connecting from here to somewhere else
                ' CBW slot lookups take port + 2.
                ClearCbwSlot.Enabled = CbwSlotOccupied(port + 2, slot)       ' Disabled if not occupied
                ClearCbwPort.Enabled = CbwAnySlotOccupied(port + 2)
                EditCbwSlot.Enabled = ClearCbwSlot.Enabled = False AndAlso AnySpeStsFree() ' Disabled is this is occupied
                ' Same pattern as above: hairpin is offered only for an empty slot and only while
                ' another CBW still has a free slot.
                HpCbwSlot.Enabled = ClearCbwSlot.Enabled = False AndAlso otherCbwAnySlotFree(port + 2)
            End If
            '=======================================================================
            ' Set up "Connect CBW to STS1"
            ConfigSlotStsMenus()

            ' Set up "Connect CBW to ..." cascading menus
            ConfigSlotPortMenus(port + 2, slot)     ' 2,3,4 are the CBW's B,C,D

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmSlotConfig.Popup")
        End Try
    End Sub
    ' CBW -> STS-1
    Private Sub ConfigSlotStsMenus()
        '--------------------------------------------------------------
        ' Called from cmSlotConfig.Popup
        '--------------------------------------------------------------
        Try
            ' These use the same SpeStsFree checks as the SPE menu, so both menus agree on which
            ' STS-1s are free.
            CbwSlotSts1.Enabled = SpeStsFree(0)
            CbwSlotSts2.Enabled = SpeStsFree(1)
            CbwSlotSts3.Enabled = SpeStsFree(2)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".configSlotStsMenus")
        End Try
    End Sub
#End Region


End Class
