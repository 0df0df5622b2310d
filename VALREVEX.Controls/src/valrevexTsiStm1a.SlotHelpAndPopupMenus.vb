#Region "Imports"

Imports System.Drawing
Imports Microsoft.Win32
Imports System.Drawing.Printing

Imports VALREVEX.Support
Imports VALREVEX.Defs8260
Imports VALREVEX.Support.VersionControlData32
Imports VALREVEX.Support.Tsi2Config
#End Region

Partial Public Class valrevexTsiStm1a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region "Tsi 1A Slot Connection Support"

    Private Sub SlotEnter(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim help As String = ""
        Dim tabIndex As Integer
        Dim cbw As String
        Dim slot As String

        Try
            ' The current colour is kept so SlotLeave can restore it after the yellow highlight.
            bulkcolor = sender.backcolor
            sender.BackColor = Color.Yellow
            ' Same layout as the slot popup: four slots per CBW port from TabIndex 1000. For
            ' example, TabIndex 1005 gives "CBW-B Slot#2".
            tabIndex = sender.TabIndex - 1000
            cbw = tabIndex \ 4
            slot = (tabIndex Mod 4) + 1  'index is zero based, we are using 1 based
            help = "CBW-" & Chr(cbw + 65) & " Slot#" & slot

            If sender.text = "Clear" Then
                help &= " is not assigned to a TUG-3"
            ElseIf sender.text = "TU-12" Then
                help &= " is set to TU-12 mode"
            Else
                help = help & " is connected to " & sender.text
            End If
            help &= vbCrLf & vbCrLf & "Use Right-Click to edit"

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SlotEnter")
        End Try

        ' Raised outside the Try, so the help text still updates after an error, possibly partial
        ' or empty.
        RaiseEvent OnHelpDescriptionChange(help)

    End Sub
    Private Sub SlotLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' A saved Gainsboro is restored as Silver, so such a slot never returns to Gainsboro
            ' after a hover.
            If bulkcolor.Equals(Color.Gainsboro) Then bulkcolor = Color.Silver
            sender.backcolor = bulkcolor
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SlotLeave")
        End Try

    End Sub

    Private Sub CbwEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwB.MouseEnter, cbwA.DisplayMemberChanged, cbwA.MouseEnter
        Dim help As String = ""
        Dim show As String = ""
        Try
            Dim myBox As System.Windows.Forms.ComboBox = sender
            Dim cbw As String = myBox.Text
            Dim index As Integer = myBox.TabIndex
            ' TabIndex 0 is CBW-A and 1 is CBW-B. A text not listed below leaves only this first
            ' help line.
            help = "CBW-" & Chr(65 + index) & " = " & cbw & vbCrLf
            Select Case cbw
                Case "Disabled"
                    show = "This configurable bandwidth (CBW) port is disabled."
                Case "TU-12 Drop"
                    show = "This port can drop up to 21 TU-12s to a TUG-3 unit."
                Case "TU-12 Tie"
                    show = "This port can tie up to 21 TU-12s to another ring via TUG/CBW port cable."
                Case "TU-3 Drop"
                    show = "This CBW port will drop a bulk filled TUG-3 to a TUG level Unit (ie. ET100, VM40)."
                Case "TU-3 Tie"
                    show = "This CBW port connects to another ring at an STM aggregate unit.  The payload on the CBW Tie must be bulk filled TUG-3 (ie ET100, VM40)."
                Case "CBW-4"
                    show = "This CBW port is configured to drop up to 4 TU-3s"
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".CbwEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(help + show)
    End Sub
    Private Sub CbwLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwB.MouseLeave, cbwA.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".CbwLeave")
        End Try
    End Sub

    Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmVtConfig.Popup

        ' determine which port (if any) was selected
        Try
            Dim myMenu As System.Windows.Forms.ContextMenu = sender
            Dim myControl As System.Windows.Forms.Control = myMenu.SourceControl
            Dim port As Integer = myControl.TabIndex
            ' Each port holds 21 TUs: TabIndex 0-20 is port X, 21-41 CBW-A and 42-62 CBW-B. For
            ' example, TabIndex 44 gives cbw 2 and tu 2, labelled "B,3".
            Dim cbw As Integer = port \ 21
            Dim tu As Integer = port Mod 21
            Dim p As String
            Dim s As String

            If cbw = 0 Then
                p = "X"
                s = "Port "
            Else
                ' Chr(64 + cbw) turns 1 into "A" and 2 into "B"; port 0 is labelled "X" instead.
                p = Chr(64 + cbw)
                s = "CBW-"
            End If

            ' configure the top level menus
            ClearTu.Text = "Clear " & p & "," & CStr(tu + 1)
            EditTu.Text = "Connect " & p & "," & CStr(tu + 1) & " to"
            HpTu.Text = "Hairpin " & p & "," & CStr(tu + 1) & " to"
            ClearPort.Text = "Clear " & s & p
            DropTug.Text = "Connect " & s & p & " to"
            HpPort.Text = "Hairpin " & s & p & " to"

            ClearTu.Enabled = True ' might reset this following port connect request
            EditTu.Enabled = AnyTuTugAnyFree() 'any free TU-3s in a TUG
            HpTu.Enabled = OtherTuPortAnyFree(cbw)  'any free TU12s in a port
            ClearPort.Enabled = PortAnyTusOccupied(cbw)  ' any TU in this port occupied
            ' ClearPort.Enabled must be set before these two lines. A whole-port connect or
            ' hairpin is offered only when no TU in the port is occupied.
            DropTug.Enabled = (Not ClearPort.Enabled) AndAlso AnyTuTugAllFree() ' this port is free to tie
            HpPort.Enabled = (Not ClearPort.Enabled) AndAlso OtherTuportAllFree(cbw) 'and any cbw port free

            ' configure the next level menu items
            ConfigTuTugMenus(EditTu)
            ConfigTuPortMenus(HpTu, cbw)

            ConfigTuMenus()


        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".cmPortPopup")
        End Try
    End Sub
    Private Sub ConfigTuTugMenus(ByVal myMenu As System.Windows.Forms.MenuItem)
        ' root is one of the cbw port menus

        ' if tugs are occupies (or disabled, then they are not available for simple tuf to tug connections

        Try
            For tug As Integer = 0 To 2
                ' A TUG item is enabled when at least one of its TUs is free. ConfigTuPortTugMenus
                ' then requires all TUs free for the Tug1 to Tug3 items.
                myMenu.MenuItems(tug).Enabled = TuTugAnyFree(tug)
            Next
            ConfigTuPortTugMenus()
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".configTuTugMenus")
        End Try


    End Sub
    Private Sub ConfigTuPortMenus(ByVal myMenu As System.Windows.Forms.MenuItem, ByVal port As Integer)
        ' enable any free CWB

        ' may be annotating the port labels
        Dim text(2) As String

        Try
            ' Menu items 0, 1 and 2 are X, CBW-A and CBW-B. The clicked port is never enabled as
            ' its own hairpin target.
            For cbw As Integer = 0 To 2
                ' test for cbw port in slot 1 mode
                If cbw > 0 Then
                    ' Bit &H08 of CbwPortNow marks slot 1 mode. CbwPortNow starts at CBW-A, hence
                    ' cbw - 1; port X (cbw 0) keeps its label.
                    Select Case CbwPortNow(cbw - 1) And &H8
                        Case &H0
                            text(cbw - 1) = "CBW-" & Chr(64 + cbw)
                        Case &H8
                            text(cbw - 1) = "CBW-" & Chr(64 + cbw) & " (Slot 1)"
                    End Select
                    myMenu.MenuItems(cbw).Text = text(cbw - 1)
                End If
                ' test for ports available
                myMenu.MenuItems(cbw).Enabled = cbw <> port AndAlso TuPortAnyFree(cbw)
            Next
            ConfigTuPortPortMenus(port)

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".configTuPortMenus")
        End Try

    End Sub
    Private Sub ConfigTuPortTugMenus()
        ' third level menu

        Try
            Tug1.Enabled = TuTugAllFree(0)
            Tug2.Enabled = TuTugAllFree(1)
            Tug3.Enabled = TuTugAllFree(2)

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".configTuPortTugMenus")
        End Try

    End Sub
    Private Sub ConfigTuPortPortMenus(ByVal port As Integer)

        Try


            If (CbwPortNow(0) And &H8) = &H8 Then
                HpA.Text = "CBW-A (Slot 1)"
            Else
                HpA.Text = "CBW-A (TU-12)"
            End If

            If (CbwPortNow(1) And &H8) = &H8 Then
                HpB.Text = "CBW-B (Slot 1)"
            Else
                HpB.Text = "CBW-B (TU-12)"
            End If


            ' A whole-port hairpin needs every TU in the target port free, while the single-TU
            ' menu needs only one.
            HpX.Enabled = port <> 0 AndAlso TuPortAllFree(0)
            HpA.Enabled = port <> 1 AndAlso TuPortAllFree(1)
            HpB.Enabled = port <> 2 AndAlso TuPortAllFree(2)


        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".configVtPortPort")
        End Try

    End Sub
    Private Sub ConfigTuMenus()
        ' if port is occupied, cannot drop or hairpin port

        Dim item As MenuItem, subItem As MenuItem
        Dim j, i As Integer

        ' Sub-items are indexed by TUG or port (i) and TU (j). This method has no Try of its own,
        ' so an exception here reaches the catch in cmPort_Popup.
        For Each item In EditTu.MenuItems
            i = item.Index
            For Each subItem In item.MenuItems
                j = subItem.Index
                subItem.Enabled = TuTugTuFree(i, j)
            Next
        Next

        For Each item In HpTu.MenuItems
            i = item.Index
            For Each subItem In item.MenuItems
                j = subItem.Index
                subItem.Enabled = TuPortTuFree(i, j)
            Next
        Next


    End Sub

    Private Sub cmSpeConfig_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSpeConfig.Popup
        Try
            Dim myMenu As System.Windows.Forms.ContextMenu = sender
            Dim myControl As System.Windows.Forms.Control = myMenu.SourceControl
            Dim port As Integer = myControl.TabIndex
            ' SPE port controls use TabIndex 63 for CBW-A and 64 for CBW-B, so cbw is 0 or 1 and
            ' cbw + 1 is the port number used by the TU handlers.
            Dim cbw As Integer = port - 63
            Dim p As String
            p = Chr(65 + cbw)

            EditTu3.Text = "Connect CBW-" & p & " (TU-3) to"
            HpTu3.Text = "Hairpin CBW-" & p & " (TU-3) to"
            ClearTu3.Text = "Clear CBW-" & p & " (TU-3)"

            ClearTu3.Enabled = SpePortOccupied(cbw + 1)
            ' Connect and hairpin are offered only while the port is unoccupied, so an occupied
            ' port must be cleared first.
            EditTu3.Enabled = (Not ClearTu3.Enabled) AndAlso AnySpeStsFree()
            HpTu3.Enabled = (Not ClearTu3.Enabled) AndAlso otherSpePortFree(cbw + 1)

            Tu3Tug1.Enabled = SpeStsFree(0)
            Tu3Tug2.Enabled = SpeStsFree(1)
            Tu3Tug3.Enabled = SpeStsFree(2)

            ' TU-3 handlers number the ports X=0, A=1, B=2, matching cmPort_Popup.
            ' ConfigTu3PortMenus enables a CBW-A target only for port 2 and a CBW-B target only
            ' for port 1, so a port is never offered to itself.
            ConfigTu3PortMenus(cbw + 1)
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".cmSpeConfig.Popup")
        End Try
    End Sub
    Private Sub ConfigTu3PortMenus(ByVal port As Integer)

        ' OLD CONTROLS:
        ' We knew at SHOW time if a port was capable of SLOT1A/B
        ' We knew when we ENTER the popup the ACTUAL state of PORTA/B AND SlOT1A/B

        Try

            ' port A

            ' state the port is in now
            Select Case CbwPortNow(0) And &H89
                ' Masking with &H89 keeps only bits &H80, &H08 and &H01, so the eight Case values
                ' here cover every possible result.
                Case &H0 '   'Port, TU-12
                    Tu3PortA.Visible = True ' PORT A
                    Tu3CbwA.Visible = False ' PORT SLOT1 A
                    Tu3PortA.Enabled = False ' can=t change
                Case &H1 ' (Offline |  Slot1A), Isn't this a NOT OK state]
                    Tu3PortA.Visible = True
                    Tu3CbwA.Visible = False
                    ' Enabled only from CBW-B, and only when the first entry of SlotsANow is &HFF.
                    Tu3PortA.Enabled = port = 2 AndAlso SlotsANow(0) = &HFF
                Case &H8 ' Slot1A 
                    Tu3PortA.Visible = False
                    Tu3CbwA.Visible = True
                    Tu3CbwA.Enabled = port = 2 AndAlso CbwAnySlotFree(1) ' as long as port A has an available slot
                Case &H9 ' Offline 'Slot1A
                    Tu3PortA.Visible = False
                    Tu3CbwA.Visible = True
                    Tu3CbwA.Enabled = port = 2 AndAlso CbwAnySlotFree(1) ' as long as port A has an available slot
                ' Any value with &H80 set keeps the plain port item shown but disabled, whatever
                ' the other two bits hold.
                Case &H80, &H81, &H88, &H89 'INACTIVE
                    Tu3PortA.Visible = True
                    Tu3CbwA.Visible = False
                    Tu3PortA.Enabled = False ' can'tchange
            End Select

            ' port B

            ' state the port is in now
            Select Case CbwPortNow(1) And &H89
                Case &H0 '   'Port, TU-12
                    Tu3PortB.Visible = True ' PORT B
                    Tu3CbwB.Visible = False ' PORT SLOT1 B
                    Tu3PortB.Enabled = False ' can=t change
                Case &H1 ' (Offline |  Slot1), Isn't this a NOT OK state]
                    Tu3PortB.Visible = True
                    Tu3CbwB.Visible = False
                    ' Enabled only from CBW-A, and only when the first entry of SlotsBNow is &HFF.
                    Tu3PortB.Enabled = port = 1 AndAlso SlotsBNow(0) = &HFF
                Case &H8 ' Slot1B 
                    Tu3PortB.Visible = False
                    Tu3CbwB.Visible = True
                    Tu3CbwB.Enabled = port = 1 AndAlso CbwAnySlotFree(2) ' as long as port B has an available slot
                Case &H9 ' Offline 'Slot1B
                    Tu3PortB.Visible = False
                    Tu3CbwB.Visible = True
                    Tu3CbwB.Enabled = port = 1 AndAlso CbwAnySlotFree(2) ' as long as port B has an available slot
                Case &H80, &H81, &H88, &H89 'INACTIVE
                    Tu3PortB.Visible = True
                    Tu3CbwB.Visible = False
                    Tu3PortB.Enabled = False ' can'tchange
            End Select

            ConfigTu3PortSlotMenus(port)


        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".cmSpeConfig.Popup")
        End Try
    End Sub
    Private Sub ConfigTu3PortSlotMenus(ByVal port As Integer)

        Try
            ''''''''''''
            '' port A
            '''''''''''''
            If (CbwPortNow(0) And &H8) = &H8 Then ' port a slot 1A
                ' With bit &H08 set, a clear bit &H01 keeps Slot 1 disabled whatever SlotsANow(0)
                ' holds. Slots 2 to 4 depend only on their own entry and on the source port.
                If (CbwPortNow(0) And &H1) = &H0 Then ' port A is in slot1A mode NOT-OK
                    Tu3PortSlot1A.Enabled = False
                Else
                    ' Comparisons bind tighter than And, so this reads (SlotsANow(0) = &HFF) And
                    ' (port = 2), offering CBW-A slots only from CBW-B.
                    Tu3PortSlot1A.Enabled = SlotsANow(0) = &HFF And port = 2
                End If
                Tu3PortSlot2A.Enabled = SlotsANow(1) = &HFF And port = 2
                Tu3PortSlot3A.Enabled = SlotsANow(2) = &HFF And port = 2
                ' slot 4 not visible in ET300 mode
                If (CbwPortNow(0) And &H30) > &H20 Then
                    ' After masking with &H30, only &H30 itself exceeds &H20. So slot 4 is hidden
                    ' only when bits &H10 and &H20 are both set; &H20 alone leaves it visible.
                    Tu3PortSlot4A.Visible = False
                Else
                    Tu3PortSlot4A.Visible = True
                    Tu3PortSlot4A.Enabled = SlotsANow(3) = &HFF And port = 2
                End If
            Else
                Tu3PortSlot1A.Enabled = False
                Tu3PortSlot2A.Enabled = False
                Tu3PortSlot3A.Enabled = False
                Tu3PortSlot4A.Enabled = False
            End If
            '''''''''''''
            '' port B
            '''''''''''''
            If (CbwPortNow(1) And &H8) = &H8 Then ' port B slot 1B
                If (CbwPortNow(1) And &H1) = &H0 Then ' port B is in slot1B mode NOT-OK
                    Tu3PortSlot1B.Enabled = False
                Else
                    Tu3PortSlot1B.Enabled = SlotsBNow(0) = &HFF And port = 1
                End If
                Tu3PortSlot2B.Enabled = SlotsBNow(1) = &HFF And port = 1
                Tu3PortSlot3B.Enabled = SlotsBNow(2) = &HFF And port = 1
                ' slot 4 not visible in ET300 mode
                If (CbwPortNow(1) And &H30) > &H20 Then
                    ' Same &H30 test as for port A.
                    Tu3PortSlot4B.Visible = False
                Else
                    Tu3PortSlot4B.Visible = True
                    Tu3PortSlot4B.Enabled = SlotsBNow(3) = &HFF And port = 1
                End If
            Else
                Tu3PortSlot1B.Enabled = False
                Tu3PortSlot2B.Enabled = False
                Tu3PortSlot3B.Enabled = False
                Tu3PortSlot4B.Enabled = False
            End If


        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".configSpePortSlot")
        End Try

    End Sub

    Private Sub cmSlotConfig_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSlotConfig.Popup
        Dim index As Integer, port As Integer
        Dim p As String
        Dim menu As ContextMenu
        Dim cbwSlot As Integer

        Try
            menu = sender
            ' Slot controls number their TabIndex from 1000, four per CBW port. TabIndex 1006
            ' gives index 6, port 1 (CBW-B) and cbwSlot 2, shown as Slot 3.
            index = menu.SourceControl.TabIndex - 1000
            port = index \ 4
            cbwSlot = index Mod 4

            p = Chr(65 + port)

            EditCbwSlot.Text = "Connect CBW-" & p & ", Slot " & CStr(cbwSlot + 1) & " to"
            HpCbwSlot.Text = "Hairpin CBW-" & p & ", Slot " & CStr(cbwSlot + 1) & " to"
            ClearCbwSlot.Text = "Clear CBW-" & p & " Slot " & CStr(cbwSlot + 1)
            ClearCbwPort.Text = "Clear CBW-" & p

            ' Allow Port A/B to be either CBW or SLOT1A/B
            ' if port allows slot1 connection, present the choice in the menu
            ' when slot1 connection is cleared, maintain the port configuration (don't clear payload)
            ' wehn disallowing, do nothing for now.
            ' this is really a port control,
            ' slot-selective cable considerations make for a not so clean solution;
            ' --> disallow slot1 option in any one of the lower 16 S1W1[xx]-S1W? or
            ' S1W2[xx]-S1W? connections, until all have been removed
            ' slot-selective connections stored in S1W1 or S1W2 leaving only one unoccupied?

            AllowCbwSlot1.Checked = (CbwPortNow(port) And &H1) = &H0
            ' Slot 1 mode can be toggled only from the first slot of a port; the check mark means
            ' bit &H01 is clear.
            AllowCbwSlot1.Enabled = cbwSlot = 0

            ' On the first slot with bit &H01 of the port clear, none of the four slot and port
            ' actions is offered, while AllowCbwSlot1 stays enabled.
            If cbwSlot = 0 And (CbwPortNow(port) And &H1) = &H0 Then
                ClearCbwSlot.Enabled = False
                ClearCbwPort.Enabled = False
                EditCbwSlot.Enabled = False
                HpCbwSlot.Enabled = False
            Else
                ClearCbwSlot.Enabled = CbwSlotOccupied(port + 2, cbwSlot)
                ClearCbwPort.Enabled = CbwAnySlotOccupied(port + 2)
                EditCbwSlot.Enabled = (Not ClearCbwSlot.Enabled) AndAlso AnySpeStsFree()
                HpCbwSlot.Enabled = (Not ClearCbwSlot.Enabled) AndAlso otherCbwAnySlotFree(port + 2)
            End If

            ' config 3rd level menus
            ConfigSlotTugMenus()
            ' Slot handlers number CBW-A as 2 and CBW-B as 3, one higher than the TU-3 handlers.
            ' So ConfigSlotPortmenus enables the CBW-A target only for port 3 and the CBW-B target
            ' only for port 2.
            ConfigSlotPortmenus(port + 2, cbwSlot)

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".cmSlotConfig.Popup")
        End Try

    End Sub
    Private Sub ConfigSlotTugMenus()

        Try
            CbwSlotTug1.Enabled = SpeStsFree(0)
            CbwSlotTug2.Enabled = SpeStsFree(1)
            CbwSlotTug3.Enabled = SpeStsFree(2)

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".configSlotTugMenus")
        End Try
    End Sub
    Private Sub ConfigSlotPortmenus(ByVal port As Integer, ByVal slot As Integer)

        ' where slot XX was clicked on (slot)
        ' port number
        ' given that CbwAnySlotFree() is true, enable the appropriate port


        Try

            ''''''''''''
            '' port A
            '''''''''''''
            Select Case CbwPortNow(0) And &H89
                ' Same &H89 mask as in ConfigTu3PortMenus, but here Case Else hides both CBW-A
                ' items for every value with &H80 set.
                Case &H0 '   'Port, TU-12
                    CbwSlotTu3A.Visible = True ' PORT A
                    CbwSlotPortA.Visible = False ' PORT SLOT1 A
                    CbwSlotTu3A.Enabled = False ' can=t change
                Case &H1 ' (Offline |  Slot1A), Isn't this a NOT OK state]
                    CbwSlotTu3A.Visible = True
                    CbwSlotPortA.Visible = False
                    CbwSlotTu3A.Enabled = SlotsANow(0) = &HFF And port = 3
                Case &H8 ' Slot1A 
                    CbwSlotTu3A.Visible = False
                    CbwSlotPortA.Visible = True
                    CbwSlotPortA.Enabled = CbwAnySlotFree(1) And port = 3 ' as long as port A has an available slot
                Case &H9 ' Offline 'Slot1A
                    CbwSlotTu3A.Visible = False
                    CbwSlotPortA.Visible = True
                    CbwSlotPortA.Enabled = CbwAnySlotFree(1) And port = 3 ' as long as port A has an available slot
                Case Else
                    CbwSlotTu3A.Visible = False
                    CbwSlotTu3A.Enabled = False
                    CbwSlotPortA.Visible = False
            End Select

            ''''''''''''
            '' port B
            '''''''''''''
            Select Case CbwPortNow(1) And &H89
                Case &H0 '   'Port, TU-12
                    CbwSlotTu3B.Visible = True ' PORT B
                    CbwSlotPortB.Visible = False ' PORT SLOT1 B
                    CbwSlotTu3B.Enabled = False ' can=t change
                Case &H1 ' (Offline |  Slot1B), Isn't this a NOT OK state]
                    CbwSlotTu3B.Visible = True
                    CbwSlotPortB.Visible = False
                    CbwSlotTu3B.Enabled = SlotsBNow(0) = &HFF And port = 2
                Case &H8 ' Slot1B 
                    CbwSlotTu3B.Visible = False
                    CbwSlotPortB.Visible = True
                    CbwSlotPortB.Enabled = CbwAnySlotFree(2) And port = 2 ' as long as port B has an available slot
                Case &H9 ' Offline 'Slot1B
                    CbwSlotTu3B.Visible = False
                    CbwSlotPortB.Visible = True
                    CbwSlotPortB.Enabled = CbwAnySlotFree(2) And port = 2 ' as long as port B has an available slot
                Case Else
                    CbwSlotTu3B.Visible = False
                    CbwSlotTu3B.Enabled = False
                    CbwSlotPortB.Visible = False


            End Select

            ConfigSlotPortSlotMenus(port)

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".configSlotPortMneus")
        End Try

    End Sub

#End Region

End Class
